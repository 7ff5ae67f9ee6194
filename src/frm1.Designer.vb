<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm1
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm1))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("スタート")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("名称")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("一般情報", New System.Windows.Forms.TreeNode() {TreeNode2})
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("問い合わせ先")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("問い合わせ情報")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("問い合わせ先", New System.Windows.Forms.TreeNode() {TreeNode4, TreeNode5})
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("参照系情報")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("識別情報")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("配布情報")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("データ品質情報")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("完了")
        Me.btnNext = New System.Windows.Forms.Button
        Me.btnReturn = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ファイルFToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.新規ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.開くToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.名前を付けて保存ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.上書き保存ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.印刷ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.閉じるToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.編集EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.元に戻すToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.やり直すToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ツールToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.メタデータチェックToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.測量管理ファイルのインポートToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ファイルFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.新規NToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.開くToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.名前を付けて保存ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.保存ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.一時保存ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.閉じるToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ページ設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.印刷プレビューToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.レイアウト印刷ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.閉じるToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.編集ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.検索ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.置換ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.表示ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.戻るToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.次へToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ツールToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.XMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CSV変換機能ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.tvNodes = New System.Windows.Forms.TreeView
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.pnlPanel = New System.Windows.Forms.Panel
        Me.pnlScrollBar = New System.Windows.Forms.Panel
        Me.VScrollBar1 = New System.Windows.Forms.VScrollBar
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.txtTags = New System.Windows.Forms.TextBox
        Me.tsbMode = New System.Windows.Forms.ToolStripButton
        Me.tsbTreeView = New System.Windows.Forms.ToolStripButton
        Me.tsbNew = New System.Windows.Forms.ToolStripButton
        Me.tsbOpen = New System.Windows.Forms.ToolStripButton
        Me.tsbSave = New System.Windows.Forms.ToolStripButton
        Me.tsbUndo = New System.Windows.Forms.ToolStripButton
        Me.tsbRedo = New System.Windows.Forms.ToolStripButton
        Me.tsbCheck = New System.Windows.Forms.ToolStripButton
        Me.Panel1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.pnlScrollBar.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNext.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnNext.Location = New System.Drawing.Point(756, 6)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(70, 24)
        Me.btnNext.TabIndex = 1
        Me.btnNext.Text = "次へ(&N)＞"
        Me.btnNext.UseVisualStyleBackColor = True
        Me.btnNext.Visible = False
        '
        'btnReturn
        '
        Me.btnReturn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReturn.BackColor = System.Drawing.Color.Transparent
        Me.btnReturn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnReturn.Location = New System.Drawing.Point(680, 6)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(70, 24)
        Me.btnReturn.TabIndex = 2
        Me.btnReturn.Text = "＜戻る(&B)"
        Me.btnReturn.UseVisualStyleBackColor = False
        Me.btnReturn.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.btnOK)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Controls.Add(Me.btnNext)
        Me.Panel1.Controls.Add(Me.btnReturn)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 660)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1016, 36)
        Me.Panel1.TabIndex = 3
        Me.Panel1.TabStop = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Enabled = False
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnOK.Location = New System.Drawing.Point(855, 6)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(70, 24)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "完了(&F)"
        Me.btnOK.UseVisualStyleBackColor = True
        Me.btnOK.Visible = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnCancel.Location = New System.Drawing.Point(934, 6)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(70, 24)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseVisualStyleBackColor = True
        Me.btnCancel.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem1, Me.編集EToolStripMenuItem, Me.ツールToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1016, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ファイルFToolStripMenuItem1
        '
        Me.ファイルFToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新規ToolStripMenuItem, Me.開くToolStripMenuItem1, Me.名前を付けて保存ToolStripMenuItem1, Me.上書き保存ToolStripMenuItem1, Me.ToolStripSeparator4, Me.印刷ToolStripMenuItem, Me.ToolStripSeparator6, Me.閉じるToolStripMenuItem2})
        Me.ファイルFToolStripMenuItem1.Name = "ファイルFToolStripMenuItem1"
        Me.ファイルFToolStripMenuItem1.Size = New System.Drawing.Size(66, 20)
        Me.ファイルFToolStripMenuItem1.Text = "ファイル(&F)"
        '
        '新規ToolStripMenuItem
        '
        Me.新規ToolStripMenuItem.Name = "新規ToolStripMenuItem"
        Me.新規ToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.新規ToolStripMenuItem.Text = "新規(&N)"
        '
        '開くToolStripMenuItem1
        '
        Me.開くToolStripMenuItem1.Name = "開くToolStripMenuItem1"
        Me.開くToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.開くToolStripMenuItem1.Text = "開く(&O)"
        '
        '名前を付けて保存ToolStripMenuItem1
        '
        Me.名前を付けて保存ToolStripMenuItem1.Name = "名前を付けて保存ToolStripMenuItem1"
        Me.名前を付けて保存ToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.名前を付けて保存ToolStripMenuItem1.Text = "名前を付けて保存(&A)"
        '
        '上書き保存ToolStripMenuItem1
        '
        Me.上書き保存ToolStripMenuItem1.Name = "上書き保存ToolStripMenuItem1"
        Me.上書き保存ToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.上書き保存ToolStripMenuItem1.Text = "上書き保存(&S)"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(171, 6)
        '
        '印刷ToolStripMenuItem
        '
        Me.印刷ToolStripMenuItem.Name = "印刷ToolStripMenuItem"
        Me.印刷ToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.印刷ToolStripMenuItem.Text = "印刷(&P)"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(171, 6)
        '
        '閉じるToolStripMenuItem2
        '
        Me.閉じるToolStripMenuItem2.Name = "閉じるToolStripMenuItem2"
        Me.閉じるToolStripMenuItem2.Size = New System.Drawing.Size(174, 22)
        Me.閉じるToolStripMenuItem2.Text = "閉じる(&X)"
        '
        '編集EToolStripMenuItem
        '
        Me.編集EToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.元に戻すToolStripMenuItem1, Me.やり直すToolStripMenuItem1})
        Me.編集EToolStripMenuItem.Name = "編集EToolStripMenuItem"
        Me.編集EToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.編集EToolStripMenuItem.Text = "編集(&E)"
        '
        '元に戻すToolStripMenuItem1
        '
        Me.元に戻すToolStripMenuItem1.Enabled = False
        Me.元に戻すToolStripMenuItem1.Name = "元に戻すToolStripMenuItem1"
        Me.元に戻すToolStripMenuItem1.Size = New System.Drawing.Size(129, 22)
        Me.元に戻すToolStripMenuItem1.Text = "元に戻す(&U)"
        '
        'やり直すToolStripMenuItem1
        '
        Me.やり直すToolStripMenuItem1.Enabled = False
        Me.やり直すToolStripMenuItem1.Name = "やり直すToolStripMenuItem1"
        Me.やり直すToolStripMenuItem1.Size = New System.Drawing.Size(129, 22)
        Me.やり直すToolStripMenuItem1.Text = "やり直す(&R)"
        '
        'ツールToolStripMenuItem1
        '
        Me.ツールToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.メタデータチェックToolStripMenuItem, Me.測量管理ファイルのインポートToolStripMenuItem})
        Me.ツールToolStripMenuItem1.Name = "ツールToolStripMenuItem1"
        Me.ツールToolStripMenuItem1.Size = New System.Drawing.Size(61, 20)
        Me.ツールToolStripMenuItem1.Text = "ツール(&T)"
        '
        'メタデータチェックToolStripMenuItem
        '
        Me.メタデータチェックToolStripMenuItem.Name = "メタデータチェックToolStripMenuItem"
        Me.メタデータチェックToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.メタデータチェックToolStripMenuItem.Text = "メタデータチェック(&C)"
        '
        '測量管理ファイルのインポートToolStripMenuItem
        '
        Me.測量管理ファイルのインポートToolStripMenuItem.Name = "測量管理ファイルのインポートToolStripMenuItem"
        Me.測量管理ファイルのインポートToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.測量管理ファイルのインポートToolStripMenuItem.Text = "測量管理ファイルのインポート(&I)"
        '
        'ファイルFToolStripMenuItem
        '
        Me.ファイルFToolStripMenuItem.Name = "ファイルFToolStripMenuItem"
        Me.ファイルFToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.ファイルFToolStripMenuItem.Text = "ファイル(&F)"
        '
        '新規NToolStripMenuItem
        '
        Me.新規NToolStripMenuItem.Name = "新規NToolStripMenuItem"
        Me.新規NToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.新規NToolStripMenuItem.Text = "新規(&N)"
        '
        '開くToolStripMenuItem
        '
        Me.開くToolStripMenuItem.Name = "開くToolStripMenuItem"
        Me.開くToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.開くToolStripMenuItem.Text = "開く"
        '
        '名前を付けて保存ToolStripMenuItem
        '
        Me.名前を付けて保存ToolStripMenuItem.Name = "名前を付けて保存ToolStripMenuItem"
        Me.名前を付けて保存ToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.名前を付けて保存ToolStripMenuItem.Text = "名前を付けて保存"
        '
        '保存ToolStripMenuItem
        '
        Me.保存ToolStripMenuItem.Name = "保存ToolStripMenuItem"
        Me.保存ToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.保存ToolStripMenuItem.Text = "保存"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(155, 6)
        '
        '一時保存ToolStripMenuItem
        '
        Me.一時保存ToolStripMenuItem.Name = "一時保存ToolStripMenuItem"
        Me.一時保存ToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.一時保存ToolStripMenuItem.Text = "一時保存"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(155, 6)
        '
        '閉じるToolStripMenuItem
        '
        Me.閉じるToolStripMenuItem.Name = "閉じるToolStripMenuItem"
        Me.閉じるToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.閉じるToolStripMenuItem.Text = "印刷"
        '
        'ページ設定ToolStripMenuItem
        '
        Me.ページ設定ToolStripMenuItem.Name = "ページ設定ToolStripMenuItem"
        Me.ページ設定ToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.ページ設定ToolStripMenuItem.Text = "ページ設定"
        '
        '印刷プレビューToolStripMenuItem
        '
        Me.印刷プレビューToolStripMenuItem.Name = "印刷プレビューToolStripMenuItem"
        Me.印刷プレビューToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.印刷プレビューToolStripMenuItem.Text = "印刷プレビュー"
        '
        'レイアウト印刷ToolStripMenuItem
        '
        Me.レイアウト印刷ToolStripMenuItem.Name = "レイアウト印刷ToolStripMenuItem"
        Me.レイアウト印刷ToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.レイアウト印刷ToolStripMenuItem.Text = "レイアウト印刷"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(155, 6)
        '
        '閉じるToolStripMenuItem1
        '
        Me.閉じるToolStripMenuItem1.Name = "閉じるToolStripMenuItem1"
        Me.閉じるToolStripMenuItem1.Size = New System.Drawing.Size(158, 22)
        Me.閉じるToolStripMenuItem1.Text = "閉じる"
        '
        '編集ToolStripMenuItem
        '
        Me.編集ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.検索ToolStripMenuItem, Me.置換ToolStripMenuItem})
        Me.編集ToolStripMenuItem.Name = "編集ToolStripMenuItem"
        Me.編集ToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.編集ToolStripMenuItem.Text = "編集"
        '
        '検索ToolStripMenuItem
        '
        Me.検索ToolStripMenuItem.Name = "検索ToolStripMenuItem"
        Me.検索ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.検索ToolStripMenuItem.Text = "検索"
        '
        '置換ToolStripMenuItem
        '
        Me.置換ToolStripMenuItem.Name = "置換ToolStripMenuItem"
        Me.置換ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.置換ToolStripMenuItem.Text = "置換"
        '
        '表示ToolStripMenuItem
        '
        Me.表示ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.戻るToolStripMenuItem, Me.次へToolStripMenuItem})
        Me.表示ToolStripMenuItem.Name = "表示ToolStripMenuItem"
        Me.表示ToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.表示ToolStripMenuItem.Text = "表示"
        '
        '戻るToolStripMenuItem
        '
        Me.戻るToolStripMenuItem.Name = "戻るToolStripMenuItem"
        Me.戻るToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.戻るToolStripMenuItem.Text = "戻る"
        '
        '次へToolStripMenuItem
        '
        Me.次へToolStripMenuItem.Name = "次へToolStripMenuItem"
        Me.次へToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.次へToolStripMenuItem.Text = "次へ"
        '
        'ツールToolStripMenuItem
        '
        Me.ツールToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.XMLToolStripMenuItem, Me.CSV変換機能ToolStripMenuItem})
        Me.ツールToolStripMenuItem.Name = "ツールToolStripMenuItem"
        Me.ツールToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.ツールToolStripMenuItem.Text = "ツール"
        '
        'XMLToolStripMenuItem
        '
        Me.XMLToolStripMenuItem.Name = "XMLToolStripMenuItem"
        Me.XMLToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.XMLToolStripMenuItem.Text = "XMLチェック"
        '
        'CSV変換機能ToolStripMenuItem
        '
        Me.CSV変換機能ToolStripMenuItem.Name = "CSV変換機能ToolStripMenuItem"
        Me.CSV変換機能ToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.CSV変換機能ToolStripMenuItem.Text = "CSV変換機能"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.MenuStrip1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1016, 24)
        Me.Panel3.TabIndex = 8
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ToolStrip1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 24)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1016, 30)
        Me.Panel2.TabIndex = 9
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbMode, Me.tsbTreeView, Me.ToolStripSeparator7, Me.tsbNew, Me.tsbOpen, Me.tsbSave, Me.tsbUndo, Me.tsbRedo, Me.tsbCheck})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1016, 30)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 30)
        '
        'SplitContainer3
        '
        Me.SplitContainer3.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer3.IsSplitterFixed = True
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 54)
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.tvNodes)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.SplitContainer1)
        Me.SplitContainer3.Size = New System.Drawing.Size(1016, 606)
        Me.SplitContainer3.SplitterDistance = 191
        Me.SplitContainer3.TabIndex = 10
        '
        'tvNodes
        '
        Me.tvNodes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvNodes.FullRowSelect = True
        Me.tvNodes.HideSelection = False
        Me.tvNodes.ImageIndex = 0
        Me.tvNodes.ImageList = Me.ImageList1
        Me.tvNodes.Location = New System.Drawing.Point(0, 0)
        Me.tvNodes.Name = "tvNodes"
        TreeNode1.Name = "ノード5"
        TreeNode1.Text = "スタート"
        TreeNode2.Name = "ノード2"
        TreeNode2.Text = "名称"
        TreeNode3.Name = "ノード0"
        TreeNode3.Text = "一般情報"
        TreeNode4.Name = "ノード4"
        TreeNode4.Text = "問い合わせ先"
        TreeNode5.Name = "ノード1"
        TreeNode5.Text = "問い合わせ情報"
        TreeNode6.Name = "ノード0"
        TreeNode6.Text = "問い合わせ先"
        TreeNode7.Name = "ノード1"
        TreeNode7.Text = "参照系情報"
        TreeNode8.Name = "ノード2"
        TreeNode8.Text = "識別情報"
        TreeNode9.Name = "ノード3"
        TreeNode9.Text = "配布情報"
        TreeNode10.Name = "ノード4"
        TreeNode10.Text = "データ品質情報"
        TreeNode11.Name = "ノード0"
        TreeNode11.Text = "完了"
        Me.tvNodes.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode3, TreeNode6, TreeNode7, TreeNode8, TreeNode9, TreeNode10, TreeNode11})
        Me.tvNodes.SelectedImageIndex = 0
        Me.tvNodes.ShowPlusMinus = False
        Me.tvNodes.Size = New System.Drawing.Size(191, 606)
        Me.tvNodes.TabIndex = 0
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Unselect2.gif")
        Me.ImageList1.Images.SetKeyName(1, "NG2.gif")
        Me.ImageList1.Images.SetKeyName(2, "OK2.gif")
        Me.ImageList1.Images.SetKeyName(3, "group.gif")
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.pnlPanel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.pnlScrollBar)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(821, 606)
        Me.SplitContainer1.SplitterDistance = 495
        Me.SplitContainer1.TabIndex = 4
        '
        'pnlPanel
        '
        Me.pnlPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlPanel.Location = New System.Drawing.Point(0, 0)
        Me.pnlPanel.Name = "pnlPanel"
        Me.pnlPanel.Size = New System.Drawing.Size(803, 495)
        Me.pnlPanel.TabIndex = 1
        '
        'pnlScrollBar
        '
        Me.pnlScrollBar.Controls.Add(Me.VScrollBar1)
        Me.pnlScrollBar.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlScrollBar.Location = New System.Drawing.Point(803, 0)
        Me.pnlScrollBar.Name = "pnlScrollBar"
        Me.pnlScrollBar.Size = New System.Drawing.Size(18, 495)
        Me.pnlScrollBar.TabIndex = 0
        '
        'VScrollBar1
        '
        Me.VScrollBar1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VScrollBar1.Location = New System.Drawing.Point(0, 0)
        Me.VScrollBar1.Name = "VScrollBar1"
        Me.VScrollBar1.Size = New System.Drawing.Size(18, 495)
        Me.VScrollBar1.TabIndex = 0
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.txtDescription)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtTags)
        Me.SplitContainer2.Size = New System.Drawing.Size(821, 107)
        Me.SplitContainer2.SplitterDistance = 52
        Me.SplitContainer2.TabIndex = 0
        '
        'txtDescription
        '
        Me.txtDescription.BackColor = System.Drawing.SystemColors.Window
        Me.txtDescription.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDescription.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDescription.Location = New System.Drawing.Point(0, 0)
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ReadOnly = True
        Me.txtDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescription.Size = New System.Drawing.Size(821, 52)
        Me.txtDescription.TabIndex = 1
        Me.txtDescription.TabStop = False
        '
        'txtTags
        '
        Me.txtTags.BackColor = System.Drawing.SystemColors.Window
        Me.txtTags.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTags.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTags.Location = New System.Drawing.Point(0, 0)
        Me.txtTags.Multiline = True
        Me.txtTags.Name = "txtTags"
        Me.txtTags.ReadOnly = True
        Me.txtTags.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTags.Size = New System.Drawing.Size(821, 51)
        Me.txtTags.TabIndex = 0
        Me.txtTags.TabStop = False
        '
        'tsbMode
        '
        Me.tsbMode.CheckOnClick = True
        Me.tsbMode.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbMode.Image = CType(resources.GetObject("tsbMode.Image"), System.Drawing.Image)
        Me.tsbMode.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbMode.Name = "tsbMode"
        Me.tsbMode.Size = New System.Drawing.Size(61, 27)
        Me.tsbMode.Text = "詳細モード"
        '
        'tsbTreeView
        '
        Me.tsbTreeView.CheckOnClick = True
        Me.tsbTreeView.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbTreeView.Image = CType(resources.GetObject("tsbTreeView.Image"), System.Drawing.Image)
        Me.tsbTreeView.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbTreeView.Name = "tsbTreeView"
        Me.tsbTreeView.Size = New System.Drawing.Size(59, 27)
        Me.tsbTreeView.Text = "ツリー表示"
        '
        'tsbNew
        '
        Me.tsbNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbNew.Image = CType(resources.GetObject("tsbNew.Image"), System.Drawing.Image)
        Me.tsbNew.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tsbNew.Name = "tsbNew"
        Me.tsbNew.Size = New System.Drawing.Size(28, 27)
        Me.tsbNew.Text = "新規"
        '
        'tsbOpen
        '
        Me.tsbOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbOpen.Image = CType(resources.GetObject("tsbOpen.Image"), System.Drawing.Image)
        Me.tsbOpen.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tsbOpen.Name = "tsbOpen"
        Me.tsbOpen.Size = New System.Drawing.Size(28, 27)
        Me.tsbOpen.Text = "開く"
        '
        'tsbSave
        '
        Me.tsbSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbSave.Image = CType(resources.GetObject("tsbSave.Image"), System.Drawing.Image)
        Me.tsbSave.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tsbSave.Name = "tsbSave"
        Me.tsbSave.Size = New System.Drawing.Size(28, 27)
        Me.tsbSave.Text = "上書き保存"
        '
        'tsbUndo
        '
        Me.tsbUndo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbUndo.Enabled = False
        Me.tsbUndo.Image = CType(resources.GetObject("tsbUndo.Image"), System.Drawing.Image)
        Me.tsbUndo.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tsbUndo.Name = "tsbUndo"
        Me.tsbUndo.Size = New System.Drawing.Size(28, 27)
        Me.tsbUndo.Text = "元に戻す"
        '
        'tsbRedo
        '
        Me.tsbRedo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbRedo.Enabled = False
        Me.tsbRedo.Image = CType(resources.GetObject("tsbRedo.Image"), System.Drawing.Image)
        Me.tsbRedo.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tsbRedo.Name = "tsbRedo"
        Me.tsbRedo.Size = New System.Drawing.Size(28, 27)
        Me.tsbRedo.Text = "やり直す"
        '
        'tsbCheck
        '
        Me.tsbCheck.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbCheck.Image = CType(resources.GetObject("tsbCheck.Image"), System.Drawing.Image)
        Me.tsbCheck.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tsbCheck.Name = "tsbCheck"
        Me.tsbCheck.Size = New System.Drawing.Size(28, 27)
        Me.tsbCheck.Text = "メタデータチェック"
        '
        'frm1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.SplitContainer3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(800, 562)
        Me.Name = "frm1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "メタデータエディタ Version2.1"
        Me.Panel1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.pnlScrollBar.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ファイルFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新規NToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 開くToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 名前を付けて保存ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents tvNodes As System.Windows.Forms.TreeView
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents txtTags As System.Windows.Forms.TextBox
    Friend WithEvents 保存ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 一時保存ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 閉じるToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ページ設定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 印刷プレビューToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents レイアウト印刷ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 閉じるToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 編集ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 検索ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 置換ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 表示ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 戻るToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 次へToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ツールToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XMLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CSV変換機能ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents tsbTreeView As System.Windows.Forms.ToolStripButton
    Friend WithEvents ファイルFToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新規ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 開くToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 名前を付けて保存ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 上書き保存ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 印刷ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 閉じるToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 編集EToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 元に戻すToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents やり直すToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ツールToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents メタデータチェックToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbMode As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbUndo As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbRedo As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCheck As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents pnlPanel As System.Windows.Forms.Panel
    Friend WithEvents pnlScrollBar As System.Windows.Forms.Panel
    Friend WithEvents VScrollBar1 As System.Windows.Forms.VScrollBar
    Friend WithEvents 測量管理ファイルのインポートToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
