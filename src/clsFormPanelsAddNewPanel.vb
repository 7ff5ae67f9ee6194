''' <summary>
''' 各パネル定義クラス（パネルの登録）
''' </summary>
Partial Public Class clsFormPanels
    ''' <summary>
    ''' パネルを初期化し、myNameで登録してfrm1のイベントとツリーにつなぐ。
    ''' pPanelを指定したパネルはその選択パネルに渡し、選択されるまで無効（ツリーに表示しない）とする。
    ''' </summary>
    Private Sub AddNewPanel(ByRef pCommon As ucCommon, ByVal xmldoc As clsXmlDocment, ByVal pRecord As clsRecord, ByRef parentNodeName As String, ByVal pPanel As ucCommonSelectPanel, ByVal pageNo As Integer)
        pCommon.formPanels = Me
        pCommon.initializeUcControls(_initializer)
        pCommon.setRecordClass(pRecord)
        pCommon.setValidateGroup()
        pCommon.SetXmlNode(xmldoc)
        pCommon.Count = pageNo.ToString
        pCommon.CountTotal = CNST_TOTAL_PANEL
        ' Setup above runs before the panel is registered under myName and its events are
        ' connected to frm1.
        _currentControls.Add(pCommon.myName, pCommon)

        AddHandler pCommon.EntryChangeChild, AddressOf _frm.EntryChangeMessage
        AddHandler pCommon.Message, AddressOf _frm.focusMessage
        If TypeOf pCommon Is ucCommonSelectPanel Then
            AddHandler DirectCast(pCommon, ucCommonSelectPanel).AddingPanels, AddressOf _frm.addingPanges
        End If

        ' A panel owned by a select page is handed to it and returns here, so it gets no tree node
        ' and its ControlEnabled is not set here.
        If pPanel IsNot Nothing Then
            pPanel.AddUcCommon(pCommon)
            Exit Sub
        End If
        '簡易モードのパネルは詳細モードのチェック対象外
        pCommon.ControlEnabled = pageNo <> 0
        ' An empty parentNodeName adds no node; otherwise the parent key must already be in
        ' tvNodes, and the new node is keyed by myName.
        If parentNodeName <> "" Then
            _frm.tvNodes.Nodes(parentNodeName).Nodes.Add(pCommon.myName, pCommon.titleValue)
            'ツリーの画像は入力状態の変化と同じくfrm1が設定する
            _frm.EntryChangeMessage(pCommon, New entryChildEventArgs(pCommon.isAllEntry))
        End If
    End Sub
End Class
