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
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ファイルFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.終了XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.編集EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ツリー項目全削除DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.表示VToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.オプションSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ウィンドウWToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm別ウィンドウ = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm1画面 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm上下2画面 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm左右2画面 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm4画面 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ヘルプHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.バージョン情報VToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbGoBack = New System.Windows.Forms.ToolStripButton()
        Me.tsbGoForward = New System.Windows.Forms.ToolStripButton()
        Me.tsbRefresh = New System.Windows.Forms.ToolStripButton()
        Me.tsbGoStop = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.tstURL = New System.Windows.Forms.ToolStripTextBox()
        Me.tslGoURL = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.tslSiteName = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel6 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel9 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel7 = New System.Windows.Forms.ToolStripLabel()
        Me.tsbActiveWindow1 = New System.Windows.Forms.ToolStripButton()
        Me.tsbActiveWindow2 = New System.Windows.Forms.ToolStripButton()
        Me.tsbActiveWindow3 = New System.Windows.Forms.ToolStripButton()
        Me.tsbActiveWindow4 = New System.Windows.Forms.ToolStripButton()
        Me.tsbActiveWindow5 = New System.Windows.Forms.ToolStripButton()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser3 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser4 = New System.Windows.Forms.WebBrowser()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem, Me.編集EToolStripMenuItem, Me.表示VToolStripMenuItem, Me.ウィンドウWToolStripMenuItem, Me.ヘルプHToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(829, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ファイルFToolStripMenuItem
        '
        Me.ファイルFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.終了XToolStripMenuItem})
        Me.ファイルFToolStripMenuItem.Name = "ファイルFToolStripMenuItem"
        Me.ファイルFToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.ファイルFToolStripMenuItem.Text = "ファイル(&F)"
        '
        '終了XToolStripMenuItem
        '
        Me.終了XToolStripMenuItem.Name = "終了XToolStripMenuItem"
        Me.終了XToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.終了XToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.終了XToolStripMenuItem.Text = "終了(&X)"
        '
        '編集EToolStripMenuItem
        '
        Me.編集EToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ツリー項目全削除DToolStripMenuItem})
        Me.編集EToolStripMenuItem.Name = "編集EToolStripMenuItem"
        Me.編集EToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.編集EToolStripMenuItem.Text = "編集(&E)"
        '
        'ツリー項目全削除DToolStripMenuItem
        '
        Me.ツリー項目全削除DToolStripMenuItem.Name = "ツリー項目全削除DToolStripMenuItem"
        Me.ツリー項目全削除DToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ツリー項目全削除DToolStripMenuItem.Text = "ツリー項目全削除(&D)"
        '
        '表示VToolStripMenuItem
        '
        Me.表示VToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.オプションSToolStripMenuItem})
        Me.表示VToolStripMenuItem.Name = "表示VToolStripMenuItem"
        Me.表示VToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.表示VToolStripMenuItem.Text = "ツール(&T)"
        '
        'オプションSToolStripMenuItem
        '
        Me.オプションSToolStripMenuItem.Name = "オプションSToolStripMenuItem"
        Me.オプションSToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.オプションSToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.オプションSToolStripMenuItem.Text = "オプション...(&O)"
        '
        'ウィンドウWToolStripMenuItem
        '
        Me.ウィンドウWToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsm別ウィンドウ, Me.tsm1画面, Me.tsm上下2画面, Me.tsm左右2画面, Me.tsm4画面})
        Me.ウィンドウWToolStripMenuItem.Name = "ウィンドウWToolStripMenuItem"
        Me.ウィンドウWToolStripMenuItem.Size = New System.Drawing.Size(77, 20)
        Me.ウィンドウWToolStripMenuItem.Text = "ウィンドウ(&W)"
        '
        'tsm別ウィンドウ
        '
        Me.tsm別ウィンドウ.Name = "tsm別ウィンドウ"
        Me.tsm別ウィンドウ.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.tsm別ウィンドウ.Size = New System.Drawing.Size(185, 22)
        Me.tsm別ウィンドウ.Text = "別ウィンドウ...(&N)"
        '
        'tsm1画面
        '
        Me.tsm1画面.Name = "tsm1画面"
        Me.tsm1画面.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D1), System.Windows.Forms.Keys)
        Me.tsm1画面.Size = New System.Drawing.Size(185, 22)
        Me.tsm1画面.Text = "1画面(&1)"
        '
        'tsm上下2画面
        '
        Me.tsm上下2画面.Name = "tsm上下2画面"
        Me.tsm上下2画面.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.tsm上下2画面.Size = New System.Drawing.Size(185, 22)
        Me.tsm上下2画面.Text = "上下2画面(&V)"
        '
        'tsm左右2画面
        '
        Me.tsm左右2画面.Name = "tsm左右2画面"
        Me.tsm左右2画面.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.tsm左右2画面.Size = New System.Drawing.Size(185, 22)
        Me.tsm左右2画面.Text = "左右2画面(&V)"
        '
        'tsm4画面
        '
        Me.tsm4画面.Name = "tsm4画面"
        Me.tsm4画面.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D4), System.Windows.Forms.Keys)
        Me.tsm4画面.Size = New System.Drawing.Size(185, 22)
        Me.tsm4画面.Text = "4画面(&4)"
        '
        'ヘルプHToolStripMenuItem
        '
        Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.バージョン情報VToolStripMenuItem})
        Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
        Me.ヘルプHToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        'バージョン情報VToolStripMenuItem
        '
        Me.バージョン情報VToolStripMenuItem.Name = "バージョン情報VToolStripMenuItem"
        Me.バージョン情報VToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.バージョン情報VToolStripMenuItem.Text = "バージョン情報...(&V)"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbGoBack, Me.tsbGoForward, Me.tsbRefresh, Me.tsbGoStop, Me.ToolStripLabel1, Me.tstURL, Me.tslGoURL, Me.ToolStripSeparator1, Me.ToolStripButton1, Me.ToolStripSeparator3, Me.ToolStripLabel3, Me.ToolStripLabel4, Me.tslSiteName, Me.ToolStripSeparator2, Me.ToolStripLabel6, Me.ToolStripLabel9, Me.ToolStripLabel7, Me.tsbActiveWindow1, Me.tsbActiveWindow2, Me.tsbActiveWindow3, Me.tsbActiveWindow4, Me.tsbActiveWindow5})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(829, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbGoBack
        '
        Me.tsbGoBack.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbGoBack.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tsbGoBack.Image = CType(resources.GetObject("tsbGoBack.Image"), System.Drawing.Image)
        Me.tsbGoBack.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbGoBack.Name = "tsbGoBack"
        Me.tsbGoBack.Size = New System.Drawing.Size(23, 22)
        Me.tsbGoBack.Text = "←"
        '
        'tsbGoForward
        '
        Me.tsbGoForward.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbGoForward.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tsbGoForward.Image = CType(resources.GetObject("tsbGoForward.Image"), System.Drawing.Image)
        Me.tsbGoForward.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbGoForward.Name = "tsbGoForward"
        Me.tsbGoForward.Size = New System.Drawing.Size(23, 22)
        Me.tsbGoForward.Text = "→"
        '
        'tsbRefresh
        '
        Me.tsbRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbRefresh.Image = CType(resources.GetObject("tsbRefresh.Image"), System.Drawing.Image)
        Me.tsbRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbRefresh.Name = "tsbRefresh"
        Me.tsbRefresh.Size = New System.Drawing.Size(23, 22)
        Me.tsbRefresh.Text = "〇"
        '
        'tsbGoStop
        '
        Me.tsbGoStop.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbGoStop.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tsbGoStop.Image = CType(resources.GetObject("tsbGoStop.Image"), System.Drawing.Image)
        Me.tsbGoStop.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbGoStop.Name = "tsbGoStop"
        Me.tsbGoStop.Size = New System.Drawing.Size(23, 22)
        Me.tsbGoStop.Text = "×"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(27, 22)
        Me.ToolStripLabel1.Text = "URL"
        '
        'tstURL
        '
        Me.tstURL.ForeColor = System.Drawing.Color.Blue
        Me.tstURL.Name = "tstURL"
        Me.tstURL.Size = New System.Drawing.Size(300, 25)
        '
        'tslGoURL
        '
        Me.tslGoURL.Name = "tslGoURL"
        Me.tslGoURL.Size = New System.Drawing.Size(41, 22)
        Me.tslGoURL.Text = "GoURL"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "..."
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(21, 22)
        Me.ToolStripLabel3.Text = "    "
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(25, 22)
        Me.ToolStripLabel4.Text = "Site"
        '
        'tslSiteName
        '
        Me.tslSiteName.ForeColor = System.Drawing.Color.Blue
        Me.tslSiteName.Name = "tslSiteName"
        Me.tslSiteName.Size = New System.Drawing.Size(54, 22)
        Me.tslSiteName.Text = "SiteName"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel6
        '
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        Me.ToolStripLabel6.Size = New System.Drawing.Size(21, 22)
        Me.ToolStripLabel6.Text = "　　"
        '
        'ToolStripLabel9
        '
        Me.ToolStripLabel9.Name = "ToolStripLabel9"
        Me.ToolStripLabel9.Size = New System.Drawing.Size(21, 22)
        Me.ToolStripLabel9.Text = "　　"
        '
        'ToolStripLabel7
        '
        Me.ToolStripLabel7.Name = "ToolStripLabel7"
        Me.ToolStripLabel7.Size = New System.Drawing.Size(59, 22)
        Me.ToolStripLabel7.Text = "アクティブ窓"
        '
        'tsbActiveWindow1
        '
        Me.tsbActiveWindow1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbActiveWindow1.ForeColor = System.Drawing.Color.Red
        Me.tsbActiveWindow1.Image = CType(resources.GetObject("tsbActiveWindow1.Image"), System.Drawing.Image)
        Me.tsbActiveWindow1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbActiveWindow1.Name = "tsbActiveWindow1"
        Me.tsbActiveWindow1.Size = New System.Drawing.Size(23, 22)
        Me.tsbActiveWindow1.Text = "1"
        '
        'tsbActiveWindow2
        '
        Me.tsbActiveWindow2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbActiveWindow2.Image = CType(resources.GetObject("tsbActiveWindow2.Image"), System.Drawing.Image)
        Me.tsbActiveWindow2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbActiveWindow2.Name = "tsbActiveWindow2"
        Me.tsbActiveWindow2.Size = New System.Drawing.Size(23, 22)
        Me.tsbActiveWindow2.Text = "2"
        '
        'tsbActiveWindow3
        '
        Me.tsbActiveWindow3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbActiveWindow3.Image = CType(resources.GetObject("tsbActiveWindow3.Image"), System.Drawing.Image)
        Me.tsbActiveWindow3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbActiveWindow3.Name = "tsbActiveWindow3"
        Me.tsbActiveWindow3.Size = New System.Drawing.Size(23, 22)
        Me.tsbActiveWindow3.Text = "3"
        '
        'tsbActiveWindow4
        '
        Me.tsbActiveWindow4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbActiveWindow4.Image = CType(resources.GetObject("tsbActiveWindow4.Image"), System.Drawing.Image)
        Me.tsbActiveWindow4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbActiveWindow4.Name = "tsbActiveWindow4"
        Me.tsbActiveWindow4.Size = New System.Drawing.Size(23, 22)
        Me.tsbActiveWindow4.Text = "4"
        '
        'tsbActiveWindow5
        '
        Me.tsbActiveWindow5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbActiveWindow5.Image = CType(resources.GetObject("tsbActiveWindow5.Image"), System.Drawing.Image)
        Me.tsbActiveWindow5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbActiveWindow5.Name = "tsbActiveWindow5"
        Me.tsbActiveWindow5.Size = New System.Drawing.Size(23, 22)
        Me.tsbActiveWindow5.Text = "別"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.TreeView1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.WebBrowser1, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.WebBrowser2, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.WebBrowser3, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.WebBrowser4, 2, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 49)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(829, 500)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'TreeView1
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.Location = New System.Drawing.Point(3, 3)
        Me.TreeView1.Name = "TreeView1"
        Me.TableLayoutPanel1.SetRowSpan(Me.TreeView1, 2)
        Me.TreeView1.Size = New System.Drawing.Size(95, 494)
        Me.TreeView1.TabIndex = 0
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(104, 3)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(466, 238)
        Me.WebBrowser1.TabIndex = 1
        Me.WebBrowser1.Url = New System.Uri("", System.UriKind.Relative)
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser2.Location = New System.Drawing.Point(576, 3)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.ScriptErrorsSuppressed = True
        Me.WebBrowser2.Size = New System.Drawing.Size(250, 238)
        Me.WebBrowser2.TabIndex = 2
        Me.WebBrowser2.Url = New System.Uri("", System.UriKind.Relative)
        '
        'WebBrowser3
        '
        Me.WebBrowser3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser3.Location = New System.Drawing.Point(104, 247)
        Me.WebBrowser3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser3.Name = "WebBrowser3"
        Me.WebBrowser3.ScriptErrorsSuppressed = True
        Me.WebBrowser3.Size = New System.Drawing.Size(466, 250)
        Me.WebBrowser3.TabIndex = 3
        Me.WebBrowser3.Url = New System.Uri("", System.UriKind.Relative)
        '
        'WebBrowser4
        '
        Me.WebBrowser4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser4.Location = New System.Drawing.Point(576, 247)
        Me.WebBrowser4.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser4.Name = "WebBrowser4"
        Me.WebBrowser4.ScriptErrorsSuppressed = True
        Me.WebBrowser4.Size = New System.Drawing.Size(250, 250)
        Me.WebBrowser4.TabIndex = 4
        Me.WebBrowser4.Url = New System.Uri("", System.UriKind.Relative)
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(829, 549)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "タイルブラウザーｖ1.0"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ファイルFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 終了XToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ウィンドウWToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm別ウィンドウ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm1画面 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents ヘルプHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbGoBack As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbGoForward As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tstURL As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tslGoURL As System.Windows.Forms.ToolStripLabel
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser3 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser4 As System.Windows.Forms.WebBrowser
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tslSiteName As System.Windows.Forms.ToolStripLabel
    Friend WithEvents 表示VToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents オプションSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel6 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel7 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel9 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tsm上下2画面 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm左右2画面 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm4画面 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents バージョン情報VToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 編集EToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ツリー項目全削除DToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbActiveWindow1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbActiveWindow2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbActiveWindow3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbActiveWindow4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbActiveWindow5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbGoStop As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog

End Class
