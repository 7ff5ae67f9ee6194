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
        _currentControls.Add(pCommon.myName, pCommon)

        AddHandler pCommon.EntryChangeChild, AddressOf _frm.EntryChangeMessage
        AddHandler pCommon.Message, AddressOf _frm.focusMessage
        If TypeOf pCommon Is ucCommonSelectPanel Then
            AddHandler DirectCast(pCommon, ucCommonSelectPanel).AddingPanels, AddressOf _frm.addingPanges
        End If

        If pPanel IsNot Nothing Then
            pPanel.AddUcCommon(pCommon)
            Exit Sub
        End If
        '簡易モードのパネルは詳細モードのチェック対象外
        pCommon.ControlEnabled = pageNo <> 0
        If parentNodeName <> "" Then
            ' Image indices as in frm1.SetTreeNodeImage: 2 all entered, 1 missing required input, 0 otherwise.
            Dim image As Integer = 0
            Select Case pCommon.isAllEntry
                Case entryChildEventArgs.enmEntryChange.AllEntry
                    image = 2
                Case entryChildEventArgs.enmEntryChange.NotEntryChildExists
                    image = 1
            End Select
            _frm.tvNodes.Nodes(parentNodeName).Nodes.Add(pCommon.myName, pCommon.titleValue, image, image)
        End If
    End Sub
End Class
