''' <summary>
''' A user control that wraps a combo box and keeps its selection in step with the current XML node
''' of its base class. Items come from a code list and show as "code:value", or as the value alone
''' when codes are hidden. The part before the first colon, or the code mapped from the value, is
''' what gets stored. setXMLNode and initializeValue load the node into the selection, the change
''' handler writes edits back, and parentChange selects a value when a parent control changes. The
''' style and the show-code flag should be set before the code list, because setCode reads both when
''' it builds the items.
''' </summary>
Public Class ucComboBox

    ''' <summary>
    ''' While True, the change handler returns at once, so clearing the selection from code neither
    ''' writes the node nor changes the input flag.
    ''' </summary>
    Private _isClear As Boolean
    Private _style As ComboBoxStyle = ComboBoxStyle.DropDown
    ''' <summary>
    ''' Source of the list items and of both code/value lookups; assigning it rebuilds the items.
    ''' </summary>
    Private _codeList As IList(Of Code)
    Private _parentValue As DependentParentValue
    ''' <summary>
    ''' When False, items show only the value, and typed or selected text is mapped back to its code
    ''' before it is stored.
    ''' </summary>
    Private _isShowCode As Boolean = True

    ''' <summary>
    ''' リストにコードを表示するかどうかを示します。
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <System.ComponentModel.DefaultValue(True)> _
    <System.ComponentModel.Browsable(True)> _
    <System.ComponentModel.Description("リストにコードを表示するかどうかを示します。")> _
    Public Property AddPropIsShowCode() As Boolean
        Get
            Return _isShowCode
        End Get
        Set(ByVal value As Boolean)
            ' Only items built afterwards are affected; the current items are not rebuilt here.
            _isShowCode = value
        End Set
    End Property

    ''' <summary>
    ''' 依存する値を持つコントロールの値に依存して表示・非表示をきりかえます。
    ''' </summary>
    ''' <value></value>
    ''' <remarks>本プロパティの設定は、その7.1対応にて新規実装するとともに、
    ''' 親コントロールの値の変更時に実行が必要となる処理を組み込んでいます。</remarks>
    <System.ComponentModel.Browsable(False)> _
    Public Property AddPropDependentParentValue() As DependentParentValue
        Get
            Return _parentValue
        End Get
        Set(ByVal value As DependentParentValue)
            ' The former parent's event is let go before the new one is taken.
            If _parentValue IsNot Nothing Then RemoveHandler _parentValue.parentControl.EntryChange, AddressOf parentChange
            _parentValue = value

            ' Assigning Nothing only detaches from the old parent; no handler is added.
            If _parentValue Is Nothing Then
                Return
            End If


            AddHandler _parentValue.parentControl.EntryChange, AddressOf parentChange


        End Set
    End Property

    '' 2011.11.17 2次出荷対応 DropDownStyle の表示を可能とする Start
    ''' <summary>
    ''' コンボボックスに表示する、値：コード
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False)> _
    Public Property AddPropCodeList() As System.Collections.Generic.IList(Of Code)
        Get
            Return _codeList
        End Get
        Set(ByVal value As System.Collections.Generic.IList(Of Code))
            _codeList = value

            ' The items are rebuilt at once, so the style and the show-code flag must already hold
            ' their final values.
            setCode()

        End Set
    End Property

    ''' <summary>
    ''' コンボボックスのスタイルです。
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <System.ComponentModel.Description("コンボボックスのスタイルです。")> _
    <System.ComponentModel.Browsable(True), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible), System.ComponentModel.DefaultValue(ComboBoxStyle.DropDown)> _
    Public Property AddPropDropDownStyle() As ComboBoxStyle
        Get
            Return _style
        End Get
        Set(ByVal value As ComboBoxStyle)
            _style = value

            ' Only the style changes here. The leading empty item for DropDownList is added only
            ' when the code list is assigned after this.
            cmbCombo.DropDownStyle = _style

        End Set
    End Property
    '' 2011.11.17 2次出荷対応 DropDownStyle の表示を可能とする End


    ''' <summary>
    ''' コントロールが使用可能かどうかを示します。
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Overrides Property AddPropEnabeld() As Boolean
        Get
            Return MyBase.AddPropEnabeld
        End Get
        Set(ByVal value As Boolean)
            MyBase.AddPropEnabeld = value

            ' The inner combo follows whatever the base setter kept, not the raw argument.
            cmbCombo.Enabled = MyBase.AddPropEnabeld

        End Set
    End Property

    ''' <summary>
    ''' 画面の情報を元にxmlを更新します。
    ''' </summary>
    ''' <param name="xmlDoc">対象のxml</param>
    ''' <remarks>2011.11.17 2次出荷対応 DropDownStyle の設定値（DropDownStyle=DropDownList 時）で
    ''' 画面表示時、xml ノードの値と一致するインデックスの選択を追加するが、
    ''' コード表示対応チケットにて、余分な箇所をコメントする。</remarks>
    Public Overrides Sub setXMLNode(ByRef xmlDoc As clsXmlDocment)
        ' A control with this name is never loaded from XML.
        If Me.Name = "cmbAddYoyaku" Then
            Return
        End If

        MyBase.setXMLNode(xmlDoc)

        ' With no node, the selection is cleared under _isClear so the change handler does not
        ' create or write a node.
        If currentNode Is Nothing Then
            _isClear = True

            cmbCombo.SelectedIndex = -1

            _isClear = False

            AddPropInput = False
            Return
        End If

        Dim node As String = currentNode.InnerText

        If node = "" Then
            cmbCombo.SelectedIndex = -1

            If cmbCombo.DropDownStyle <> ComboBoxStyle.DropDownList Then
                Me.cmbCombo.Text = ""
            End If

        Else
            Dim value As String = ""

            ' With codes hidden, the node's code is first turned into its display value. If no
            ' entry matches, or codes are shown, the raw node text is matched instead.
            If Not _isShowCode Then
                value = changeCodeToValue(node)

            End If

            If value = "" Then
                value = node
            End If

            Dim i As Integer
            Dim chk As Boolean = False

            ' An item matches when its whole text equals the value or its text before the first
            ' colon does. Example: node "02" with DropDownList items "", "01:A", "02:B" selects
            ' index 2, since the empty item shifts every index by one.
            For i = 0 To cmbCombo.Items.Count - 1

                ' 2011.11.17 2次出荷対応 DropDownStyle の表示を可能とする Start
                If value = Me.cmbCombo.Items(i).ToString _
                Or (Me.cmbCombo.Items(i).ToString.IndexOf(":"c) <> -1 AndAlso value = Me.cmbCombo.Items(i).ToString.Substring(0, Me.cmbCombo.Items(i).ToString.IndexOf(":"c))) Then
                    ' 2011.11.17 2次出荷対応 DropDownStyle の表示を可能とする End

                    cmbCombo.SelectedIndex = i
                    AddPropInput = True
                    chk = True
                    Exit For
                End If
            Next


            ' Text outside the list can only be shown by the editable styles; a DropDownList shows
            ' no selection and the field counts as not entered.
            If Not chk AndAlso cmbCombo.DropDownStyle <> ComboBoxStyle.DropDownList Then

                ' The raw node text is shown, not the translated value.
                Me.cmbCombo.Text = node

            ElseIf Not chk Then
                _isClear = True
                cmbCombo.SelectedIndex = -1
                _isClear = False
                AddPropInput = False
            End If

        End If


    End Sub

    ''' <summary>
    ''' 初期値が指定されているコントロールのxml作成時に初期値を設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub initializeValue()

        ' An empty initial value leaves the control and the node untouched.
        If AddPropInitializeValue <> "" Then

            If currentNode Is Nothing Then
                Return
            End If

            Dim codeValue As String = ""

            If Not _isShowCode Then
                codeValue = changeCodeToValue(AddPropInitializeValue)

            End If

            Dim value As String = ""

            ' Every item is checked and none stops the loop, so the last match wins. value is set
            ' only by the value match and the exact-text match; a code-prefix match relies on the
            ' combo text read below.
            For Each item As String In cmbCombo.Items

                If item.IndexOf(":"c) <> -1 AndAlso item.Substring(0, item.IndexOf(":"c)) = AddPropInitializeValue Then

                    cmbCombo.SelectedItem = item

                ElseIf item <> "" AndAlso item = codeValue Then
                    cmbCombo.SelectedItem = item
                    value = AddPropInitializeValue

                ElseIf item = AddPropInitializeValue Then
                    cmbCombo.SelectedItem = item
                    value = item
                End If
            Next

            If currentNode IsNot Nothing Then
                ' With a colon in the selected text, its code prefix is stored. Otherwise value is
                ' stored, which stays "" when no item matched, while the input flag is still set
                ' True.
                If cmbCombo.Text.IndexOf(":"c) <> -1 Then
                    currentNode.InnerText = cmbCombo.Text.Substring(0, cmbCombo.Text.IndexOf(":"c))

                Else
                    currentNode.InnerText = value

                End If

            End If

            AddPropInput = True

        End If

    End Sub

    ''' <summary>
    ''' マスタ情報を複写します。
    ''' </summary>
    ''' <param name="originControl">情報元コントロール</param>
    ''' <remarks>2011.11.17 2次出荷対応 DropDownStyle の設定値（DropDownStyle=DropDownList 時）で
    ''' マスタ情報入力画面表示時、xml ノードの値に関与なく最初のインデックスを選択するが、
    ''' コード表示対応チケットにて、当初の選択インデックス設定に戻す。</remarks>
    Public Overrides Sub CopyValue(ByRef originControl As ucControlCommon)
        ' Only another ucComboBox is copied from; any other control is ignored.
        If TypeOf originControl Is ucComboBox Then

            Dim cmb As ucComboBox = CType(originControl, ucComboBox)

            ' The index is copied, so it points to the same entry only when both lists hold their
            ' items in the same order. An index past this control's last item falls through to
            ' text copying, and a DropDownList cannot show text copied that way.
            If cmb.cmbCombo.SelectedIndex <> -1 AndAlso cmb.cmbCombo.SelectedIndex <= cmbCombo.Items.Count - 1 Then
                cmbCombo.SelectedIndex = cmb.cmbCombo.SelectedIndex

            ElseIf _style <> ComboBoxStyle.DropDownList Then
                Me.cmbCombo.Text = cmb.cmbCombo.Text

            End If

        End If
    End Sub

    ''' <summary>
    ''' コントロールの値を返します。
    ''' </summary>
    ''' <returns>コントロールの値</returns>
    ''' <remarks></remarks>
    Public Overrides Function getValue() As String
        ' Returns the code: the text before the first colon, so "02:B" gives "02". Without a colon
        ' and with codes hidden, the text is mapped to its code; text with no matching entry is
        ' returned unchanged.
        If cmbCombo.Text <> "" AndAlso cmbCombo.Text.IndexOf(":"c) <> -1 Then

            Return cmbCombo.Text.Substring(0, cmbCombo.Text.IndexOf(":"c))

        Else

            If Not _isShowCode Then
                Dim str As String = changeValueToCode(cmbCombo.Text)

                If str <> "" Then
                    Return str
                Else
                    Return cmbCombo.Text
                End If

            Else
                Return cmbCombo.Text
            End If
        End If
    End Function

    ''' <summary>
    ''' コントロールに値を設定します。
    ''' </summary>
    ''' <param name="value">設定する値</param>
    ''' <remarks></remarks>
    Public Sub setValue(ByVal value As String)

        ' An item whose code prefix equals value selects it. With codes hidden, each other item
        ' sets the selection to value's display text. With codes shown, each plain item sets the
        ' selection to value itself.
        For Each item As String In cmbCombo.Items
            If item.IndexOf(":"c) <> -1 AndAlso item.Substring(0, item.IndexOf(":"c)) = value Then
                cmbCombo.SelectedItem = item

            ElseIf Not _isShowCode Then
                cmbCombo.SelectedItem = changeCodeToValue(value)

            ElseIf item.IndexOf(":"c) = -1 Then
                cmbCombo.SelectedItem = value

            End If
        Next


    End Sub

    ''' <summary>
    ''' コンボボックスにコードを設定します。
    ''' </summary>
    ''' <remarks>2011.11.17 2次出荷対応 DropDownStyle の設定値（DropDownStyle=DropDownList 時）で
    ''' マスタ一覧から情報を更新するとき、先頭に空白リストが追加されていたが、
    ''' コード表示対応チケットにて、当初の特定条件によって追加となる設定に戻す。</remarks>
    Private Sub setCode()
        ' A Nothing list leaves the current items in place.
        If _codeList IsNot Nothing Then
            cmbCombo.Items.Clear()

            ' A DropDownList gets a leading empty entry, which moves every code's index up by one.
            If AddPropDropDownStyle = ComboBoxStyle.DropDownList Then
                cmbCombo.Items.Add("")
            End If

            For Each codeItem As Code In _codeList
                ' Entries with an empty code show only their value and have no colon, so the
                ' change handler stores that value text itself.
                If codeItem.code = "" Then
                    cmbCombo.Items.Add(codeItem.value)

                ElseIf Not _isShowCode Then
                    cmbCombo.Items.Add(codeItem.value)

                Else
                    ' Built as code, colon, value: code "02" and value "B" give "02:B". Every
                    ' reader cuts at the first colon, so a code that holds a colon would be stored
                    ' cut short.
                    cmbCombo.Items.Add(codeItem.code & ":" & codeItem.value)

                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' パラメータとして設定されているコントロールのコントロールが依存値を持つ場合、値を変更します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub parentChange(ByVal sender As System.Object, ByVal e As entryEventArgs)

        Dim parentValue As String = _parentValue.parentControl.getValue()
        ' Reset first, so a parent value with no mapping leaves no stale dependent value behind.
        AddPropDependentValue = ""

        If _parentValue IsNot Nothing AndAlso _parentValue.values.ContainsKey(parentValue) Then

            AddPropDependentValue = _parentValue.values(parentValue)

            ' Selects the item whose code prefix, or whole text when it has no colon, equals the
            ' mapped value; the last match wins.
            For Each item As String In cmbCombo.Items
                If item.IndexOf(":"c) <> -1 AndAlso AddPropDependentValue = item.Substring(0, item.IndexOf(":"c)) Then
                    cmbCombo.SelectedItem = item

                ElseIf item.IndexOf(":"c) = -1 AndAlso AddPropDependentValue = item Then
                    cmbCombo.SelectedItem = item

                End If
            Next


            ' When no item matched, editable styles show the mapped value as typed text.
            If cmbCombo.SelectedIndex = -1 AndAlso cmbCombo.DropDownStyle <> ComboBoxStyle.DropDownList Then

                cmbCombo.Text = AddPropDependentValue

            End If

        ElseIf _parentValue IsNot Nothing AndAlso cmbCombo.DropDownStyle <> ComboBoxStyle.DropDownList Then
            cmbCombo.Text = ""

        ElseIf _parentValue IsNot Nothing AndAlso cmbCombo.DropDownStyle = ComboBoxStyle.DropDownList Then
            cmbCombo.SelectedIndex = -1

        End If


    End Sub


    ''' <summary>
    ''' コントロールがフォーカスを取得した時に発生します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>XMLinnerText属性を保持</remarks>
    Private Sub cmbCombo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCombo.Enter

        RaiseMessage()

        ' The start value is recorded here and pairs with setEndValue in the Leave handler; both
        ' are skipped when no record object is attached.
        If Not recordClass Is Nothing Then
            recordClass.setStartValue(Me)
        End If

    End Sub
    ''' <summary>
    ''' コントロールがフォーカスを失った時に発生します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>XMLinnerText属性を保持</remarks>
    Private Sub cmbCombo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCombo.Leave

        If Not recordClass Is Nothing Then
            recordClass.setEndValue(Me)
        End If

    End Sub

    ''' <summary>
    ''' コントロールの値が変更されたときに発生します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>現状の仕様では、コンボボックスで入力ミス等により誤った値を入れた場合に
    ''' 誤った値を選択しても値が更新されない場合がある。これを現状未解決 〜2009.08.25</remarks>
    Private Sub cmbCombo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCombo.TextChanged, cmbCombo.SelectedIndexChanged
        ' Set by the code paths that clear the selection, so those clears never create or
        ' overwrite the node.
        If _isClear Then
            Return
        End If

        ' The first edit creates the node on demand. If it still cannot be created, only the input
        ' flag is updated.
        If currentNode Is Nothing Then
            createXMLNode()
        End If

        If currentNode Is Nothing Then
            If cmbCombo.Text = "" Then
                AddPropInput = False

            Else
                AddPropInput = True

            End If
            Return
        End If


        ' 2011.11.17 2次出荷対応 DropDownStyle の表示を可能とする Start
        If cmbCombo.Text.IndexOf(":"c) <> -1 Then

            currentNode.InnerText = cmbCombo.Text.Substring(0, cmbCombo.Text.IndexOf(":"c))

        Else

            If Not _isShowCode Then
                Dim codeValue As String = changeValueToCode(cmbCombo.Text)

                If codeValue <> "" Then
                    currentNode.InnerText = codeValue
                Else
                    currentNode.InnerText = cmbCombo.Text
                End If

            Else
                currentNode.InnerText = cmbCombo.Text

            End If
        End If

        ' The input flag follows only whether the text is empty, whatever was stored.
        If cmbCombo.Text = "" Then
            AddPropInput = False

        Else
            AddPropInput = True

        End If
        ' 2011.11.17 2次出荷対応 DropDownStyle の表示を可能とする End

    End Sub

    ''' <summary>
    ''' コードから値を取得する
    ''' </summary>
    ''' <param name="targetCode">入力されているコード</param>
    ''' <returns>該当値</returns>
    ''' <remarks></remarks>
    Private Function changeCodeToValue(ByVal targetCode As String) As String

        ' Linear search where the first entry with that code wins. "" means not found, and callers
        ' then use the raw text.
        For Each c As Code In _codeList
            If c.code = targetCode Then

                Return c.value

            End If
        Next

        Return ""

    End Function

    ''' <summary>
    ''' 値からコードを取得する
    ''' </summary>
    ''' <param name="value">入力されている値</param>
    ''' <returns>該当コード</returns>
    ''' <remarks></remarks>
    Private Function changeValueToCode(ByVal value As String) As String

        ' The first entry with that value wins, so duplicate values map to the first code. An
        ' entry with an empty code returns "", the same as not found, so callers store the text.
        For Each c As Code In _codeList
            If c.value = value Then
                Return c.code

            End If
        Next

        Return ""

    End Function

End Class
