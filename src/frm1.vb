''' <summary>
''' Runs a metadata editor window with two modes: a simple mode that shows one default panel, and an
''' advanced mode where a tree view picks among many panels and the Back, Next, OK and Cancel
''' buttons step through them in tree order. Load builds the shared state (initializer, XML document
''' wrapper, change record and panel set), and each panel that becomes current is given the same
''' _xmlDoc through SetXmlNode or setXmlDoc. Panels raise events handled here (addingPanges,
''' focusMessage, EntryChangeMessage) that add or remove child tree nodes, show help text and change
''' node icons. Creating, loading, importing or saving a document clears the change record and
''' refreshes undo and redo through setRecordbuttonsEnabeld. changeScrollBarVisible recomputes the
''' custom scroll bar whenever the current panel or the window size changes.
''' </summary>
Public Class frm1

    ''' <summary>
    ''' Document being edited; NewFile replaces the instance, so it must be handed again to _panels
    ''' and given its formPanels back-link each time.
    ''' </summary>
    Private _xmlDoc As clsXmlDocment
    ''' <summary>
    ''' Change history behind undo and redo; its GetRecord event refreshes the buttons, and
    ''' hasRecord decides whether closing asks for confirmation.
    ''' </summary>
    Private _clsRecord As clsRecord

    ''' <summary>
    ''' Holds every panel keyed by tree node name, plus DefaultPanel for simple mode and
    ''' CurrentPanel, the panel now inside pnlPanel that scrolling and sizing act on.
    ''' </summary>
    Public _panels As clsFormPanels

    ''' <summary>
    ''' Tree selection saved on entering simple mode and restored when tsbTreeView is shown again.
    ''' </summary>
    Private _selectNode As TreeNode
    ''' <summary>
    ''' Created once in Load and reused for every new document built by NewFile.
    ''' </summary>
    Private _initializer As clsInitializer

    ''' <summary>
    ''' Adds or removes child nodes under a named parent node at a panel's request. For each entry
    ''' the parent is searched by key through the whole tree, and any existing child with the
    ''' entry's key is removed first, so re-adding never makes a duplicate. When isAdding is True
    ''' the child is added back with an icon chosen from the panel's entry state and the panel is
    ''' enabled; otherwise the panel stays disabled.
    ''' </summary>
    Public Sub addingPanges(ByVal sender As System.Object, ByVal e As AddingPanelArgs)
        Try
            Dim tree() As TreeNode = Nothing
            Dim node() As TreeNode = Nothing

            For Each MyArgPanel As AddingPanel In e.AddingPanels.Values
                'まず親にパネルが存在するかを確認
                Dim uc As ucCommon = _panels.Panels.Item(MyArgPanel.page.myName)
                ' A panel missing from _panels ends the whole handler, so later entries of the
                ' same event are not processed.
                If uc Is Nothing Then Exit Sub
                '次にまず該当ノードをすべてのノードから検索します
                '抽出できなければ何もしない
                tree = Me.tvNodes.Nodes.Find(MyArgPanel.parentPage, True)
                ' No parent node with that key means the entry is skipped.
                If tree.Length = 0 Then
                Else
                    ' False limits the search to direct children of the parent.
                    node = tree(0).Nodes.Find(MyArgPanel.Name, False)
                    'とりあえず既存のものはツリービューから削除
                    If Not node Is Nothing Then
                        ' Removing the node also disables its panel; it is enabled again below
                        ' only when the entry asks to add it back.
                        If node.GetLength(0) <> 0 Then
                            node(0).Remove()
                            uc.ControlEnabled = False
                        End If
                    End If
                    ' Icon choice matches SetTreeNodeImage: AllEntry gives image 2,
                    ' NotEntryChildExists gives 1, and any other state gives 0.
                    If MyArgPanel.isAdding = True Then
                        'ノードを追加する

                        If uc.isAllEntry = entryChildEventArgs.enmEntryChange.AllEntry Then
                            tree(0).Nodes.Add(MyArgPanel.Name, MyArgPanel.page.titleValue, 2, 2)
                        ElseIf uc.isAllEntry = entryChildEventArgs.enmEntryChange.NotEntryChildExists Then
                            tree(0).Nodes.Add(MyArgPanel.Name, MyArgPanel.page.titleValue, 1, 1)
                        Else
                            tree(0).Nodes.Add(MyArgPanel.Name, MyArgPanel.page.titleValue, 0, 0)
                        End If
                        'ここで追加ノードに応じてパネルの入力を可能にする
                        uc.ControlEnabled = True

                    End If
                End If
            Next

        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

    End Sub

    ''' <summary>
    ''' Copies the focused item's description and tags into the help text boxes.
    ''' </summary>
    Public Sub focusMessage(ByVal sender As System.Object, ByVal e As selectMessageEventArgs)
        txtDescription.Text = e.Description
        txtTags.Text = e.Tags
    End Sub

    ''' <summary>
    ''' sender must be a ucCommon; any other sender makes the cast throw, which is caught and shown.
    ''' The node search starts at the tree's root level.
    ''' </summary>
    Public Sub EntryChangeMessage(ByVal sender As System.Object, ByVal e As entryChildEventArgs)
        Try
            SetTreeNodeImage(tvNodes.Nodes, CType(sender, ucCommon), e.isEntry)
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' isKani True means entering simple mode. Button and tree-button visibility follow
    ''' tsbMode.Checked, while the panel swap follows isKani, so callers pass the opposite of
    ''' Checked.
    ''' </summary>
    Public Sub ChangeMode(ByVal isKani As Boolean)
        Try

            ' Saved before tsbTreeView is hidden below, because its VisibleChanged handler clears
            ' the tree selection.
            If isKani Then
                '簡易モードに変わる場合
                _selectNode = tvNodes.SelectedNode
            End If

            ' DefaultPanel must be a uc簡易 or this cast throws. Its combo handler is detached here
            ' and attached again at the end, bracketing the panel swap and SetXmlNode in both
            ' modes.
            CType(_panels.DefaultPanel, uc簡易).RemoveZahyoComboEventHandler()

            btnReturn.Visible = tsbMode.Checked
            btnNext.Visible = tsbMode.Checked
            btnOK.Visible = tsbMode.Checked
            btnCancel.Visible = tsbMode.Checked

            ' Showing this button in advanced mode fires VisibleChanged, which selects a node and
            ' so loads its panel through AfterSelect.
            tsbTreeView.Visible = tsbMode.Checked

            If isKani Then

                If pnlPanel.Controls.Count <> 0 Then
                    pnlPanel.Controls.Clear()
                End If

                ' Width fills the form minus the scroll bar and, if the tree is shown, minus the
                ' tree pane; for example a width of 800, scroll bar 17, splitter distance 200 and
                ' splitter width 4 gives 800 - 17 - 204 = 579.
                _panels.DefaultPanel.Width = Me.Width - Me.VScrollBar1.Width
                If tsbTreeView.Checked Then
                    _panels.DefaultPanel.Width -= (Me.SplitContainer3.SplitterDistance + Me.SplitContainer3.SplitterWidth)
                End If
                _panels.DefaultPanel.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right

                pnlPanel.Controls.Add(_panels.DefaultPanel)

                ' Reloads the default panel from the document, which may have been edited through
                ' the advanced panels.
                _panels.DefaultPanel.SetXmlNode(_xmlDoc)

                ' From here scrolling and changeScrollBarVisible act on the default panel.
                _panels.CurrentPanel = _panels.DefaultPanel

            End If

            Me.changeScrollBarVisible()

            CType(_panels.DefaultPanel, uc簡易).AddZahyoComboEventHandler()

        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

    End Sub

    ''' <summary>
    ''' Selecting a root node that has children moves the selection to its first child; setting
    ''' SelectedNode raises this event again, so the child's panel is shown by that nested call.
    ''' </summary>
    Private Sub tvNodes_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvNodes.AfterSelect
        Try
            If e.Node.Parent Is Nothing AndAlso e.Node.Nodes.Count <> 0 Then
                Me.tvNodes.SelectedNode = e.Node.Nodes(0)
                Exit Sub
            End If
            ' Panels are swapped only in advanced mode; in simple mode only the redirect above
            ' applies.
            If Me.tsbMode.Checked = True Then

                If pnlPanel.Controls.Count <> 0 Then
                    pnlPanel.Controls.Clear()
                End If

                ' Lookup by node Name, so every node key must also be a key of _panels.Panels.
                _panels.Panels.Item(e.Node.Name).Width = Me.Width - Me.VScrollBar1.Width
                'ツリービューが表示している場合
                If tsbTreeView.Checked Then
                    _panels.Panels.Item(e.Node.Name).Width -= (Me.SplitContainer3.SplitterDistance + Me.SplitContainer3.SplitterWidth)
                End If
                _panels.Panels(e.Node.Name).Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
                pnlPanel.Controls.Add(_panels.Panels.Item(e.Node.Name))

                _panels.Panels(e.Node.Name).Focus()

                _panels.CurrentPanel = _panels.Panels(e.Node.Name)

                ' Loads the panel's values from the shared document after it is placed in
                ' pnlPanel.
                _panels.Panels.Item(e.Node.Name).SetXmlNode(_xmlDoc)

                'ボタン制御 スタートの場合 前へを無効化
                If Not _panels.Panels(e.Node.Name) Is Nothing Then
                    If TypeOf _panels.Panels(e.Node.Name) Is ucStart Then
                        btnReturn.Enabled = False
                    Else
                        btnReturn.Enabled = True
                    End If

                    If TypeOf _panels.Panels(e.Node.Name) Is ucEnd Then
                        btnNext.Enabled = False
                        btnOK.Enabled = True
                    Else
                        btnNext.Enabled = True
                        btnOK.Enabled = False
                    End If
                End If

                ' Recomputes the scroll bar for the new panel's minimum height.
                Me.changeScrollBarVisible()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Shows a splash while building shared state; the initializer comes first because the document
    ''' is built from it, and a failure of either closes the form before anything else is created.
    ''' </summary>
    Private Sub frm1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Dim splash As New Splash
            splash.Show()
            splash.Refresh()
            _initializer = New clsInitializer
            _xmlDoc = New clsXmlDocment(_initializer)
            If Not (_xmlDoc.isInitialized) Or Not (_initializer.isInitialized) Then
                splash.Close()
                MessageBox.Show("初期化に失敗しました。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.Close()
                Exit Sub
            End If
            ' The record takes the form itself; its GetRecord event keeps the undo and redo
            ' buttons current.
            _clsRecord = New clsRecord(Me)
            AddHandler _clsRecord.GetRecord, AddressOf GetRecordHandler
            ' Scroll bar column starts hidden; changeScrollBarVisible widens it if the panel does
            ' not fit.
            pnlScrollBar.Width = 0
            CreateTreeNodes()
            '簡単パネルの表示
            _panels = New clsFormPanels(Me, _xmlDoc, _clsRecord, _initializer)
            pnlPanel.Controls.Add(_panels.DefaultPanel)
            _panels.CurrentPanel = _panels.DefaultPanel
            tvNodes.ExpandAll()
            ' The window opens in simple mode with the tree button hidden.
            tsbTreeView.Visible = False
            ' Back-link from the document to the panel set; NewFile repeats it for each new
            ' document.
            _xmlDoc.formPanels = _panels
            ' Full width minus the scroll bar only, since the tree pane is not shown in simple
            ' mode.
            _panels.CurrentPanel.Width = Me.Width - Me.VScrollBar1.Width
            _panels.CurrentPanel.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
            Me.changeScrollBarVisible()
            splash.Close()
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Asks only when the record holds unsaved edits, and answering No cancels the close. If Load
    ''' failed before _clsRecord was created, the form closes without asking.
    ''' </summary>
    Private Sub frm1_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If _clsRecord IsNot Nothing AndAlso _clsRecord.hasRecord AndAlso Windows.Forms.MessageBox.Show("編集中の内容は保存されていません。終了してよろしいですか？", "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.No Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Paints a diagonal two-colour gradient over the form background; the brush is disposed after
    ''' use, and any painting exception is ignored so no dialog appears while drawing.
    ''' </summary>
    Private Sub frm1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Try
            Dim g1 As System.Drawing.Graphics = e.Graphics
            Dim myBrush As System.Drawing.Drawing2D.LinearGradientBrush = New System.Drawing.Drawing2D.LinearGradientBrush(CType(sender, System.Windows.Forms.Form).ClientRectangle, System.Drawing.Color.FromArgb(&HFFFAFAF8), System.Drawing.Color.FromArgb(&HFFD8E4F8), System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal)
            g1.FillRectangle(myBrush, g1.VisibleClipBounds)
            myBrush.Dispose()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Steps to the previous page in tree order. With a previous sibling, it is selected, and if it
    ''' has children its last child is. A first child moves to the parent's previous sibling,
    ''' choosing that sibling's last child if any or the sibling itself. A root node with no
    ''' previous sibling stays put. For example, on the first child of the third root node, Back
    ''' selects the last child of the second root node.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Try
            Dim n As TreeNode = Me.tvNodes.SelectedNode.PrevNode

            If Not n Is Nothing Then Me.tvNodes.SelectedNode = n

            If n Is Nothing And Me.tvNodes.SelectedNode.Parent Is Nothing Then Exit Sub

            If n Is Nothing And Not Me.tvNodes.SelectedNode.Parent Is Nothing Then
                Dim pn As TreeNode = Me.tvNodes.SelectedNode.Parent.PrevNode
                If pn Is Nothing Then
                    Exit Sub
                Else
                    If pn.Nodes.Count <> 0 Then
                        Me.tvNodes.SelectedNode = pn.Nodes(pn.Nodes.Count - 1)
                    Else
                        Me.tvNodes.SelectedNode = pn
                    End If
                End If
            Else
                If n.Nodes.Count <> 0 Then
                    Me.tvNodes.SelectedNode = n.Nodes(n.Nodes.Count - 1)
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of btnReturn_Click that steps forward and enters a node's first child instead of its
    ''' last.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Try
            Dim f As Color
            ' f is never assigned, so the node's background is set to Color.Empty, which leaves it
            ' the tree view's own colour.
            Me.tvNodes.SelectedNode.BackColor = f
            Dim n As TreeNode = Me.tvNodes.SelectedNode.NextNode

            If Not n Is Nothing Then Me.tvNodes.SelectedNode = n

            If n Is Nothing And Me.tvNodes.SelectedNode.Parent Is Nothing Then Exit Sub

            If n Is Nothing And Not Me.tvNodes.SelectedNode.Parent Is Nothing Then
                Dim pn As TreeNode = Me.tvNodes.SelectedNode.Parent.NextNode
                If pn Is Nothing Then
                    Exit Sub
                Else
                    If pn.Nodes.Count <> 0 Then
                        Me.tvNodes.SelectedNode = pn.Nodes(0)
                    Else
                        Me.tvNodes.SelectedNode = pn
                    End If
                End If
            Else
                If n.Nodes.Count <> 0 Then
                    Me.tvNodes.SelectedNode = n.Nodes(0)
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Validates in two stages: panel checks first and XML checks only if those pass. A non-empty
    ''' ResultString shows its report and stops, and the file is saved only when both are empty. The
    ''' record is cleared only when the save reports success.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            Dim validateP As New clsPanelsValidater
            validateP.xmlDoc = _xmlDoc
            validateP.formPanels = _panels
            validateP.Validate()
            If validateP.ResultString <> "" Then
                validateP.ValidateWithForm(Me, ValidateBaseButtons.OKOnly)
            Else
                Dim validateX As New clsXMLValidater
                validateX.xmlDoc = _xmlDoc
                validateX.Validate()
                If validateX.ResultString <> "" Then
                    validateX.ValidateWithForm(Me, ValidateBaseButtons.OKOnly)
                Else
                    If _xmlDoc.SaveWithDialogXMLOnly(Me) = True Then
                        _clsRecord.clear()
                        setRecordbuttonsEnabeld()
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Closing goes through FormClosing, so unsaved edits still prompt.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub tsbMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbMode.Click


        '詳細を作ってないようなら作成
        If _panels.isAdvancedInitialized = False Then
            ' Advanced panels are built only on the first switch; isAdvancedInitialized keeps
            ' later clicks from rebuilding them.
            Dim splash As New Splash2
            splash.Show(Me)
            splash.Refresh()
            '非表示に変更
            pnlPanel.Visible = False
            _panels.InitializeAdvanced(_xmlDoc, _clsRecord)
            Me.tvNodes.ExpandAll()
            _panels.CheckChildControlEnabeld()
            pnlPanel.Visible = True
            splash.Dispose()
        End If
        ' Passes the opposite of Checked, as ChangeMode expects.
        ChangeMode(Not tsbMode.Checked)
    End Sub

    Private Sub tsbTreeView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbTreeView.Click
        Try
            ' Only the collapsed state changes here; panel widths elsewhere depend on
            ' tsbTreeView.Checked, not on this state.
            SplitContainer3.Panel1MinSize = 0
            SplitContainer3.Panel1Collapsed = Not SplitContainer3.Panel1Collapsed
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub tsbTreeView_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbTreeView.VisibleChanged
        Try
            ' Becoming visible, as on entering advanced mode, restores the saved node or else
            ' selects the first root node, and AfterSelect shows its panel; setXmlDoc then
            ' refreshes the panels from the document. Hiding clears the selection and collapses
            ' and unchecks the tree pane.
            If tsbTreeView.Visible Then
                If Not _selectNode Is Nothing Then
                    tvNodes.SelectedNode = _selectNode
                    _panels.setXmlDoc(_xmlDoc)
                Else
                    ' Nodes(0) is the first root node that CreateTreeNodes adds.
                    tvNodes.SelectedNode = tvNodes.Nodes(0)
                    _panels.setXmlDoc(_xmlDoc)
                End If
            Else
                Me.tvNodes.SelectedNode = Nothing
                Me.SplitContainer3.Panel1Collapsed = True
                If tsbTreeView.Checked = True Then tsbTreeView.Checked = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub tsbNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbNew.Click
        Try
            NewFile()
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub tsbOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbOpen.Click
        Try
            OpenFile()
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' The record is cleared only when Save reports success, so a cancelled or failed save keeps
    ''' undo history and the close prompt.
    ''' </summary>
    Private Sub tsbSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSave.Click
        Try
            If _xmlDoc.Save(Me) = True Then
                _clsRecord.clear()
                setRecordbuttonsEnabeld()
                pnlPanel.Focus()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Undo and redo are shared by the toolbar and the menu. When startValue is set, setEndValue is
    ''' called with its currentUcControl before undo runs.
    ''' </summary>
    Private Sub tsbUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbUndo.Click, 元に戻すToolStripMenuItem1.Click
        Try
            If Not _clsRecord.startValue Is Nothing Then
                _clsRecord.setEndValue(_clsRecord.startValue.currentUcControl)
            End If
            _clsRecord.undo()
            setRecordbuttonsEnabeld()
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub tsbRedo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbRedo.Click, やり直すToolStripMenuItem1.Click
        Try
            _clsRecord.redo()
            setRecordbuttonsEnabeld()
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the metadata check report, then has the record save its value.
    ''' </summary>
    Private Sub checkMetaData(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCheck.Click, メタデータチェックToolStripMenuItem.Click
        Try
            _xmlDoc.validateWithForm(Me, ValidateBaseButtons.OKOnly)
            _clsRecord.SaveValue()
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub 開くToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 開くToolStripMenuItem1.Click
        Try
            OpenFile()
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub 新規ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新規ToolStripMenuItem.Click
        Try
            NewFile()
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the save handlers except that SaveWithDialog is called instead of Save.
    ''' </summary>
    Private Sub 名前を付けて保存ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 名前を付けて保存ToolStripMenuItem1.Click
        Try
            If _xmlDoc.SaveWithDialog(Me) = True Then
                _clsRecord.clear()
                setRecordbuttonsEnabeld()
                pnlPanel.Focus()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub 閉じるToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 閉じるToolStripMenuItem2.Click
        Me.Close()
    End Sub

    Private Sub 印刷ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 印刷ToolStripMenuItem.Click
        Try
            _xmlDoc.ShowPrintPage(Me)
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub 上書き保存ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 上書き保存ToolStripMenuItem1.Click
        Try
            If _xmlDoc.Save(Me) = True Then
                _clsRecord.clear()
                setRecordbuttonsEnabeld()
                pnlPanel.Focus()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Imports a survey management XML file; a cancelled dialog or a failed load leaves panels and
    ''' history untouched.
    ''' </summary>
    Private Sub 測量管理ファイルのインポートToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 測量管理ファイルのインポートToolStripMenuItem.Click
        Dim OpenFileDialog1 As New OpenFileDialog()
        OpenFileDialog1.Filter = "測量情報管理ファイル(*.xml)|*.xml"

        If OpenFileDialog1.ShowDialog(Me) <> DialogResult.OK Then
            Exit Sub
        End If

        ' On success the same refresh as OpenFile follows: panels reloaded, control enablement
        ' rechecked and history cleared.
        Dim isLoaded As Boolean = _xmlDoc.loadSurveyXML(OpenFileDialog1.FileName)

        'xmlをロードしなおしたときの処理
        If isLoaded Then
            _panels.setXmlDoc(_xmlDoc)
            _panels.CheckChildControlEnabeld()
            _clsRecord.clear()
            setRecordbuttonsEnabeld()
        End If
    End Sub

    ''' <summary>
    ''' Moves the current panel up by the scroll value, so a value of 300 puts its top at -300.
    ''' </summary>
    Private Sub VScrollBar1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBar1.Scroll
        ' While the thumb is dragged the panel moves only on multiples of 10, for example at 120
        ' but not at 125; every other scroll type moves it at once.
        If e.Type = ScrollEventType.ThumbTrack Then
            If e.NewValue Mod 10 = 0 Then
                _panels.CurrentPanel.Location = New Point(0, -1 * e.NewValue)
            End If
            Exit Sub
        End If
        _panels.CurrentPanel.Location = New Point(0, -1 * e.NewValue)
    End Sub

    ''' <summary>
    ''' Layout is suspended for the duration of a drag resize and the scroll bar is recomputed once
    ''' at ResizeEnd.
    ''' </summary>
    Private Sub frm1_ResizeBegin(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeBegin
        Me.SuspendLayout()
    End Sub

    Private Sub frm1_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
        Me.ResumeLayout()
        changeScrollBarVisible()
    End Sub

#Region "Private　Function"

    ''' <summary>
    ''' Does nothing before Load has created the panel set and a current panel. A panel whose
    ''' minimum height reaches pnlPanel's height gets the scroll bar, reset to the top; otherwise
    ''' the bar is hidden and the panel placed at the top.
    ''' </summary>
    Private Sub changeScrollBarVisible()
        If _panels Is Nothing Then Exit Sub
        If _panels.CurrentPanel Is Nothing Then Exit Sub
        If _panels.CurrentPanel.MinimumSize.Height >= pnlPanel.Height Then
            ' The scroll range is the part of the panel's minimum height that does not fit. For
            ' example, a minimum height of 1495 in a 495 pixel pnlPanel gives a LargeChange of 200,
            ' a SmallChange of 100 and a Maximum of 1199, so that the highest value a user can
            ' scroll to, Maximum - LargeChange + 1, is 1000.
            Me.VScrollBar1.Maximum = (_panels.CurrentPanel.MinimumSize.Height - pnlPanel.Height)
            Me.VScrollBar1.Value = 0
            ' Small ranges fall back to steps of 1; for example a Maximum of 3 gives LargeChange 1
            ' and SmallChange 1, and the added LargeChange - 1 leaves Maximum at 3.
            If Me.VScrollBar1.Maximum >= 5 Then
                Me.VScrollBar1.LargeChange = Me.VScrollBar1.Maximum \ 5
            Else
                Me.VScrollBar1.LargeChange = 1
            End If
            If Me.VScrollBar1.Maximum >= 10 Then
                Me.VScrollBar1.SmallChange = Me.VScrollBar1.Maximum \ 10
            Else
                Me.VScrollBar1.SmallChange = 1
            End If
            Me.VScrollBar1.Maximum += Me.VScrollBar1.LargeChange - 1
            ' An 18 pixel column shows the scroll bar; width 0 below hides it.
            pnlScrollBar.Width = 18
            _panels.CurrentPanel.Location = New Point(0, 0)
        Else
            _panels.CurrentPanel.Location = New Point(0, 0)
            pnlScrollBar.Width = 0
        End If
    End Sub

    ''' <summary>
    ''' Searches the tree depth first for the node keyed by the panel's myName. When the key is at
    ''' the current level its image is set, and any other enum value leaves it unchanged; otherwise
    ''' every node's children are searched in turn.
    ''' </summary>
    Private Sub SetTreeNodeImage(ByVal targetNodes As TreeNodeCollection, ByRef targetCommon As ucCommon, ByVal isEntry As entryChildEventArgs.enmEntryChange)
        If targetNodes.ContainsKey(targetCommon.myName) Then

            Select Case isEntry
                Case entryChildEventArgs.enmEntryChange.AllEntry
                    targetNodes(targetCommon.myName).ImageIndex = 2
                    targetNodes(targetCommon.myName).SelectedImageIndex = 2
                Case entryChildEventArgs.enmEntryChange.NotEntryChildExists
                    targetNodes(targetCommon.myName).ImageIndex = 1
                    targetNodes(targetCommon.myName).SelectedImageIndex = 1
                Case entryChildEventArgs.enmEntryChange.AllChildNotMustInput
                    targetNodes(targetCommon.myName).ImageIndex = 0
                    targetNodes(targetCommon.myName).SelectedImageIndex = 0
            End Select
        Else
            For Each t As TreeNode In targetNodes
                SetTreeNodeImage(t.Nodes, targetCommon, isEntry)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Raised by _clsRecord so the undo and redo buttons follow each change to the history.
    ''' </summary>
    Private Sub GetRecordHandler()
        setRecordbuttonsEnabeld()
    End Sub

    ''' <summary>
    ''' Builds the fixed root nodes whose keys double as panel keys; the inner root nodes use image
    ''' 3, and child nodes are added later by addingPanges.
    ''' </summary>
    Private Sub CreateTreeNodes()
        Me.tvNodes.Nodes.Clear()
        Me.tvNodes.Nodes.Add("スタート", "スタート")
        Me.tvNodes.Nodes.Add("データの概要", "データの概要", 3, 3)
        Me.tvNodes.Nodes.Add("データの整備範囲", "データの整備範囲", 3, 3)
        Me.tvNodes.Nodes.Add("お問合せ先", "お問合せ先", 3, 3)
        Me.tvNodes.Nodes.Add("データの座標参照系", "データの座標参照系", 3, 3)
        Me.tvNodes.Nodes.Add("データの配布情報", "データの配布情報", 3, 3)
        Me.tvNodes.Nodes.Add("データの品質情報", "データの品質情報", 3, 3)
        Me.tvNodes.Nodes.Add("メタデータの情報", "メタデータの情報", 3, 3)
        Me.tvNodes.Nodes.Add("完了", "完了")
    End Sub

    ''' <summary>
    ''' Replaces the document and rewires it to the panels before clearing history; control
    ''' enablement is then rechecked and child control values reset.
    ''' </summary>
    Private Sub NewFile()
        _xmlDoc = New clsXmlDocment(_initializer)
        _panels.setXmlDoc(_xmlDoc)
        _xmlDoc.formPanels = _panels
        _clsRecord.clear()
        setRecordbuttonsEnabeld()
        _panels.CheckChildControlEnabeld()
        _panels.InitializeChildControlValue()
        pnlPanel.Focus()
    End Sub

    ''' <summary>
    ''' FilterIndex picks the loader: 1 is XML, 2 is CSV. Any other index leaves isLoaded False, so
    ''' nothing is refreshed.
    ''' </summary>
    Private Sub OpenFile()
        Dim OpenFileDialog1 As New OpenFileDialog()
        OpenFileDialog1.Filter = "JMP2.0ファイル(*.xml)|*.xml|CSVファイル(*.csv)|*.csv"

        If OpenFileDialog1.ShowDialog(Me) <> DialogResult.OK Then
            Exit Sub
        End If
        Dim isLoaded As Boolean
        Select Case OpenFileDialog1.FilterIndex
            Case 1
                isLoaded = _xmlDoc.loadXml(OpenFileDialog1.FileName)
            Case 2
                isLoaded = _xmlDoc.loadCSV(OpenFileDialog1.FileName)
        End Select
        'xmlをロードしなおしたときの処理
        If isLoaded Then
            _panels.setXmlDoc(_xmlDoc)
            _panels.CheckChildControlEnabeld()
            _clsRecord.clear()
            setRecordbuttonsEnabeld()
        End If
    End Sub

    ''' <summary>
    ''' Undo is enabled unless the record is at its first entry, and redo unless at its last;
    ''' toolbar buttons and menu items are kept in step.
    ''' </summary>
    Private Sub setRecordbuttonsEnabeld()
        tsbUndo.Enabled = _clsRecord.isFirst = False
        tsbRedo.Enabled = _clsRecord.isLast = False
        元に戻すToolStripMenuItem1.Enabled = _clsRecord.isFirst = False
        やり直すToolStripMenuItem1.Enabled = _clsRecord.isLast = False
    End Sub
#End Region

End Class
