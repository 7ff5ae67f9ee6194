' Base user control that pairs a caption label and a required-input icon with a field panel, and
' ties the control to one element of a metadata XML document whose root is MD_Metadata. Designer
' properties hold the element path, an optional repeating group path with a 1-based group number,
' and the label layout. changeLocation places the label and Panel1 whenever the icon visibility or
' label width changes. setXMLNode stores the shared clsXmlDocment and looks up an existing
' element; createXMLNode builds the missing path only while no node is held, so calling setXMLNode
' first keeps an existing element from being duplicated. AddPropInput records whether the entry is
' valid, swaps the two icons and raises EntryChange, while RaiseMessage sends the tag's
' description and names to listeners.
Imports System.Windows.Forms
Imports System.Xml
Imports System.ComponentModel

Public Class ucControlCommon
    Inherits UserControl

    '* AddPropControlNo コントロールの番号です。設定ファイルから情報を読み込むときに、この番号と一致する設定ファイルの番号の行を使います。
    '* AddPropXMLGroupNo XMLのグループ番号です。グループタグ名を指定した場合は必須です。
    '* AddPropXMLGroupTag XMLのグループタグ名です。
    '* AddPropXMLTag XMLのタグ名です。
    '* AddPropXMLTagJapanese XMLのタグの日本語名です。
    '* AddPropXMLDescription XMLのタグの説明です。
    '* AddPropLabelCaption ラベルのテキストです。
    '* AddPropMustPictureVisible 必須アイコンの表示、非表示です。
    '* AddPropLabelWidth ラベルの幅です。自動的にラベル以外の幅も変更されます。
    '* AddPropXMLDoc クラスが使用するxmlドキュメントクラスのプロパティです。
    '* xmlNode Xml文書における自身のノードを表すプロパティです。

    Private _controlNo As String                 'コントロールの番号です。設定ファイルから情報を読み込むときに、この番号と一致する設定ファイルの番号の行を使います。
    Private _XmlTag As String                    'XMLのタグ名です。
    Private _XmlTagJapanese As String            'XMLのタグの日本語名です。
    Private _XmlTagDescription As String         'XMLのタグの説明です。
    Private _xmlGroupTag As String               'XMLのグループタグ名です。
    ''' <summary>
    ''' 1-based: getGrouptTagNode counts matching group elements from 1, so 0 or a number above the
    ''' group count selects nothing.
    ''' </summary>
    Private _xmlGroupNo As Integer               'XMLのグループ番号です。グループタグ名を指定した場合は必須です。
    Private _xmlDoc As clsXmlDocment             'クラスが使用するxmlドキュメントクラスです。
    ''' <summary>
    ''' While this is non-Nothing, createXMLNode does nothing. setXMLNode overwrites it, and sets it
    ''' to Nothing when the numbered group is absent.
    ''' </summary>
    Private _currentNode As XmlNode              'xml文書における自身のノードを表します。
    Private _picVisible As Boolean = True        '必須アイコンの表示、非表示です。
    Private _labelText As String                 'ラベルのテキストです。
    ''' <summary>
    ''' Matches the DefaultValue(196) on AddPropLabelWidth, so the designer serializes the width
    ''' only when it differs from 196.
    ''' </summary>
    Private _labelWidth As Integer = 196         'ラベルの幅です。自動的にラベル以外の幅も変更されます。
    Private _record As clsRecord                 'クラスが使用するデータベースのレコードクラスです。
    Private _inputOK As Boolean                  '入力が正しく行われていればTrue、入力されていない、あるいは正しい入力形式ではない場合はFalse
    Private _enabeld As Boolean = True           'コントロールが有効かどうかを示します。
    Private _initializeValue As String           'コントロールの初期値を示します。
    Private _dependentValue As String            'このプロパティに指定した文字列を持つXmlが含まれている場合は、自身のコントロールのxmlノードを作成します。

    ''' <summary>
    ''' Raised only from RaiseMessage.
    ''' </summary>
    Public Event Message(ByVal sender As Object, ByVal e As selectMessageEventArgs)
    ''' <summary>
    ''' Raised from the AddPropInput setter and from RaiseEntryChange.
    ''' </summary>
    Public Event EntryChange(ByVal sender As Object, ByVal e As entryEventArgs)

    '描画に使用するプロパティ
    <Browsable(True), System.ComponentModel.Description("コントロールの初期値を示します。")> _
    Overridable Property AddPropInitializeValue() As String
        Set(ByVal value As String)
            ' Stored before the call so that an override of initializeValue can read
            ' AddPropInitializeValue. The base initializeValue does nothing.
            _initializeValue = value
            initializeValue()
        End Set
        Get
            Return _initializeValue
        End Get
    End Property

    <Browsable(True), System.ComponentModel.Description("コントロールが有効かどうかを示します。"), DefaultValue(True)> _
    Overridable Property AddPropEnabeld() As Boolean
        Set(ByVal value As Boolean)
            _enabeld = value
        End Set
        Get
            Return _enabeld
        End Get
    End Property

    <Browsable(True), System.ComponentModel.Description("コントロールの番号です。設定ファイルから情報を読み込むときに、この番号と一致する設定ファイルの番号の行を使います。")> _
    Property AddPropControlNo() As String
        Set(ByVal value As String)
            _controlNo = value
        End Set
        Get
            Return _controlNo
        End Get
    End Property

    <Browsable(True), System.ComponentModel.Description("XMLのグループ番号です。グループタグ名を指定した場合は必須です。")> _
    Property AddPropXMLGroupNo() As Integer
        Set(ByVal value As Integer)
            _xmlGroupNo = value
        End Set
        Get
            Return _xmlGroupNo
        End Get
    End Property

    <Browsable(True), System.ComponentModel.Description("XMLのグループタグ名です。")> _
    Property AddPropXMLGroupTag() As String
        Set(ByVal value As String)
            _xmlGroupTag = value
        End Set
        Get
            Return _xmlGroupTag
        End Get
    End Property

    <Browsable(True), System.ComponentModel.Description("XMLのタグ名です。")> _
    Property AddPropXMLTag() As String
        Set(ByVal value As String)
            _XmlTag = value
        End Set
        Get
            Return _XmlTag
        End Get
    End Property

    <Browsable(True), System.ComponentModel.Description("XMLのタグの日本語名です。")> _
    Property AddPropXMLTagJapanese() As String
        Set(ByVal value As String)
            _XmlTagJapanese = value
        End Set
        Get
            Return _XmlTagJapanese
        End Get
    End Property

    <Browsable(True), System.ComponentModel.Description("XMLのタグの説明です。")> _
    Property AddPropXMLDescription() As String
        Set(ByVal value As String)
            _XmlTagDescription = value
        End Set
        Get
            Return _XmlTagDescription
        End Get
    End Property

    <Browsable(True), System.ComponentModel.Description("ラベルのテキストです。")> _
    Property AddPropLabelCaption() As String
        Set(ByVal value As String)
            _labelText = value
            ' The label updates at once, so the caption also shows in the designer.
            TextLabelLabel.Text = _labelText
        End Set
        Get
            Return _labelText
        End Get
    End Property
    <Browsable(True), System.ComponentModel.Description("必須アイコンの表示、非表示です。"), DesignerSerializationVisibility(DesignerSerializationVisibility.Visible), DefaultValue(True)> _
    Overridable Property AddPropMustPictureVisible() As Boolean
        Set(ByVal value As Boolean)
            _picVisible = value
            ' Relayout runs first, so the label shifts left by the icon width when the icon is
            ' hidden.
            changeLocation()
            ' Both icons share location (0,0); the one for the input state is shown.
            picMust.Visible = _picVisible AndAlso Not _inputOK
            picMustOK.Visible = _picVisible AndAlso _inputOK
        End Set
        Get
            Return _picVisible
        End Get
    End Property
    <Browsable(True), System.ComponentModel.DefaultValue(196), System.ComponentModel.Description("ラベルの幅です。自動的にラベル以外の幅も変更されます。"), DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)> _
    Property AddPropLabelWidth() As Integer
        Set(ByVal value As Integer)
            _labelWidth = value
            ' The panel width is derived from the label width, so changing the label width also
            ' changes the field area.
            changeLocation()
        End Set
        Get
            Return _labelWidth
        End Get
    End Property

    '未使用
    <Browsable(False)> _
    Property AddPropDependentValue() As String
        Set(ByVal value As String)
            _dependentValue = value
        End Set
        Get
            Return _dependentValue
        End Get
    End Property

    'メタデータ編集用のプロパティ

    'テーブル
    <Browsable(False)> _
    ReadOnly Property recordClass() As clsRecord
        Get
            Return _record
        End Get
    End Property

    'xml
    <Browsable(False)> _
    Property currentNode() As XmlNode
        Set(ByVal value As XmlNode)
            ' Assigning here skips the document lookup. Any non-Nothing node makes createXMLNode a
            ' no-op.
            _currentNode = value
        End Set
        Get
            Return _currentNode
        End Get
    End Property

    <Browsable(False)> _
    Property AddPropXMLDoc() As clsXmlDocment
        Set(ByVal value As clsXmlDocment)
            _xmlDoc = value
        End Set
        Get
            Return _xmlDoc
        End Get
    End Property

    ''' <summary>
    ''' The setter always raises EntryChange, even when the value is unchanged. It shows one of the
    ''' two icons when AddPropMustPictureVisible is set.
    ''' </summary>
    <Browsable(False)> _
    Property AddPropInput() As Boolean
        Set(ByVal value As Boolean)
            _inputOK = value
            picMust.Visible = _picVisible AndAlso Not _inputOK
            picMustOK.Visible = _picVisible AndAlso _inputOK
            RaiseEvent EntryChange(Me, New entryEventArgs(_inputOK))

        End Set
        Get
            Return _inputOK
        End Get
    End Property

    ''' <summary>
    ''' Builds the element this control maps to and keeps it in _currentNode. The guards return
    ''' without creating anything. A Nothing tag compares equal to "" in VB, so an unset tag also
    ''' exits. Without a group tag, the full path is built under MD_Metadata. With a group tag, the
    ''' numbered group is found or appended first.
    ''' </summary>
    Public Sub createXMLNode()
        'currentNodeが既に存在する場合はなにもしない
        If _currentNode IsNot Nothing Then Exit Sub

        'xmlタグが空白の場合はなにもしない
        If _XmlTag = "" Then Exit Sub

        'xmlDocがセットされていない場合はなにもしな
        If _xmlDoc Is Nothing Then Exit Sub

        'タグを「/」で分割
        Dim tags() As String = _XmlTag.Split("/")

        'グループタグ名が空白の場合
        If _xmlGroupTag = "" Then
            ' Reuses, along the tag path, the deepest element that already exists and creates only
            ' the elements below it.
            _currentNode = createNotGroupTagNode(_xmlDoc.namespaceManager, _XmlTag)
        Else
            _currentNode = createGroupTagNode(_xmlDoc.namespaceManager)
        End If
    End Sub

    'コントロールの値をコピーする。校正などで、コントロールの項目を使い回ししたい時に使用
    Overridable Sub CopyValue(ByRef originControl As ucControlCommon)


    End Sub

    '入力値を戻す
    Overridable Function getValue() As String
        ' The base control has no input, so it returns an empty string.
        Return ""
    End Function

    'コントロールの初期値を設定する
    Overridable Sub initializeValue()

    End Sub

    ''' <summary>
    ''' Stores the document for the later createXMLNode call and looks up an existing element
    ''' without creating one. A Nothing xmlDoc leaves both the stored document and _currentNode
    ''' unchanged.
    ''' </summary>
    Overridable Sub setXMLNode(ByRef xmlDoc As clsXmlDocment)
        'xmlDocがNothing=保持するxml文書がない場合は何もしない
        If xmlDoc Is Nothing Then Exit Sub

        '自身が持っているxmlDocにセットする
        _xmlDoc = xmlDoc

        Dim parentNode As XmlNode = Nothing

        'tagがセットされていないときは何もしない
        If _XmlTag Is Nothing Then Exit Sub

        ' A Nothing group tag also counts as "" here, so ungrouped controls take the ElseIf
        ' branch.
        If _xmlGroupTag <> "" Then
            parentNode = getGrouptTagNode(_xmlGroupTag, _xmlDoc.namespaceManager)
            ' If the numbered group is missing, no node is held until createXMLNode makes one.
            If parentNode Is Nothing Then
                _currentNode = Nothing
                Exit Sub
            End If

            ' Skips the group tag plus its slash. For example, group "a/b" with tag "a/b/c/d"
            ' gives "c/d". A tag that is not longer than the group tag makes Substring throw
            ' ArgumentOutOfRangeException.
            Dim tagBeforeNo As String = _XmlTag.Substring(_xmlGroupTag.Length + 1)
            Dim selectTag As String = "./" & _xmlDoc.getTagWithPrefix(tagBeforeNo)
            ' The "./" path searches only inside the chosen group instance, so equal tags in other
            ' instances are never picked.
            _currentNode = parentNode.SelectSingleNode(selectTag, _xmlDoc.namespaceManager)
        ElseIf _XmlTag <> "" AndAlso xmlDoc.xmlDoc IsNot Nothing Then
            ' Searches from the document root and takes only the first match for the path.
            _currentNode = xmlDoc.xmlDoc.SelectSingleNode(_xmlDoc.getTagWithPrefix("MD_Metadata/" & _XmlTag), _xmlDoc.namespaceManager)
        End If

    End Sub


    Sub setRecordClass(ByRef recordClass As clsRecord)
        _record = recordClass
    End Sub

    ''' <summary>
    ''' Tags carries the Japanese name and the tag path on two lines; Description carries the tag's
    ''' explanation.
    ''' </summary>
    Sub RaiseMessage()
        Dim selectMessageProp As New selectMessageEventArgs

        selectMessageProp.Description = _XmlTagDescription
        selectMessageProp.Tags = _XmlTagJapanese & Environment.NewLine & _XmlTag

        RaiseEvent Message(Me, selectMessageProp)

    End Sub
    ''' <summary>
    ''' Raises EntryChange without changing _inputOK or the icons.
    ''' </summary>
    Sub RaiseEntryChange(ByVal isEntry As Boolean)
        RaiseEvent EntryChange(Me, New entryEventArgs(isEntry))

    End Sub

    ''' <summary>
    ''' With the icon shown, the label starts at the icon width. For example, with an icon width w,
    ''' a label width of 196 and a control width of 500, the panel starts at w+196 and is 304-w
    ''' wide. With the icon hidden, the label starts at 0 and the panel gets 304.
    ''' </summary>
    Private Sub changeLocation()
        Dim locationX As Integer

        If _picVisible = True Then
            locationX = picMust.Width
        Else
            locationX = 0
        End If

        TextLabelLabel.Location = New System.Drawing.Point(locationX, 0)
        TextLabelLabel.Width = _labelWidth

        Panel1.Location = New System.Drawing.Point(locationX + _labelWidth, 0)
        Panel1.Width = Me.Width - locationX - _labelWidth

    End Sub

    ''' <summary>
    ''' Finds or adds the numbered group element, then builds the rest of the tag path inside it.
    ''' For example, take group "distributionInfo/MD_Distribution/transferOptions", group number 2,
    ''' and tag path "…/transferOptions/MD_DigitalTransferOptions/onLine". If only one
    ''' transferOptions exists, a second one is inserted after it, and both child elements are
    ''' created. Each call adds at most one group element, even when the group number is higher.
    ''' </summary>
    Private Function createGroupTagNode(ByRef manager As XmlNamespaceManager) As XmlNode
        Dim lastParentNode As XmlNode
        Dim newChild As XmlNode

        'MD_Metadataにもどってグループタグ名の最後のノードを取得
        'グループノードがすでにある場合は、それにつけたす。
        Dim groupNodeList As XmlNodeList = _xmlDoc.xmlDoc.SelectNodes(_xmlDoc.getTagWithPrefix("MD_Metadata/" & _xmlGroupTag), manager)
        lastParentNode = Nothing
        If groupNodeList.Count <> 0 Then
            lastParentNode = groupNodeList(groupNodeList.Count - 1)
        End If

        'xmlグループタグに会ったノードが最初にあるノードを返す。
        '戻り値がNothing=グループタグが1つも作られていない場合、taglistは空白「」

        Dim newParentNode As XmlNode = Nothing
        Dim parentNode As XmlNode = getGrouptTagNode(_xmlGroupTag, _xmlDoc.namespaceManager)
        Dim tagString As String = ""
        Dim grouptTags As String() = _xmlGroupTag.Split("/")
        Dim tags As String()
        Dim i As Integer = 0, j As Integer = 0

        Dim beforeTag As String
        Dim beforeTagNode As XmlNode

        '取得したグループタグ名のノードがNothing=グループタグが作られていない場合はグループタグ名まずを作る
        If parentNode Is Nothing Then
            beforeTag = ""
            ' Joins every segment except the last: "a/b/c" gives "a/b". A single-segment group
            ' gives "", for which createNotGroupTagNode returns the MD_Metadata element.
            For i = 0 To grouptTags.GetUpperBound(0) - 1
                beforeTag = beforeTag & "/" & grouptTags(i)
            Next
            If beforeTag <> "" Then beforeTag = beforeTag.Substring(1)

            beforeTagNode = createNotGroupTagNode(_xmlDoc.namespaceManager, beforeTag)

            '新しいノードを作成
            newParentNode = _xmlDoc.xmlDoc.CreateElement(grouptTags(grouptTags.GetUpperBound(0)), clsXmlDocment.CNST_NAMESPACE)
            ' A new group element goes right after the last existing one, so sibling groups stay
            ' together. InsertAfter requires lastParentNode to be a child of beforeTagNode.
            If lastParentNode IsNot Nothing Then
                'すでにグループタグがある場合は、最後のグループタグの後ろへ
                beforeTagNode.InsertAfter(newParentNode, lastParentNode)
            Else
                'グループタグが無ければ、末尾へ
                beforeTagNode.AppendChild(newParentNode)

            End If
            parentNode = newParentNode

        End If

        '親ノードがあらかじめある場合はその最後のノードを取り、なければ新しくグループタグ名を作成する
        Dim tagBeforeNo As String = _XmlTag.Substring(_xmlGroupTag.Length + 1)

        tags = tagBeforeNo.Split("/")

        ' Tries the longest prefix of the remaining tags first, then shorter ones, and stops at
        ' the deepest element that already exists in this group. Each segment is passed through
        ' getTagWithPrefix separately.
        For i = tags.GetUpperBound(0) To 0 Step -1
            For index As Integer = 0 To i
                tagString = tagString & "/" & _xmlDoc.getTagWithPrefix(tags(index))
            Next index
            newParentNode = parentNode.SelectSingleNode("." & tagString, manager)
            If newParentNode IsNot Nothing Then
                Exit For
            Else
                tagString = ""
            End If
        Next
        'タグリストが存在すればそのまま、なければ現在のグループタグのノードを使う
        If newParentNode Is Nothing Then
            newChild = parentNode
        Else
            newChild = newParentNode
        End If

        '後ろから足りないタグを作成していく
        If newChild.Name = grouptTags(grouptTags.GetUpperBound(0)) Then
            i = 0
        Else
            For i = 0 To tags.GetUpperBound(0)
                If tags(i) = newChild.Name Then
                    i += 1
                    Exit For
                End If
            Next
        End If

        ' Appends each missing element as a child of the previous one and returns the deepest.
        ' When the whole path already exists, i is already past the last tag and the existing
        ' element is returned.
        For index As Integer = i To tags.GetUpperBound(0)
            parentNode = _xmlDoc.xmlDoc.CreateElement(tags(index), clsXmlDocment.CNST_NAMESPACE)
            newChild.AppendChild(parentNode)
            newChild = parentNode
        Next index

        Return newChild
    End Function

    ''' <summary>
    ''' Builds the path under MD_Metadata, reusing the deepest existing ancestor, and returns the
    ''' last element. For example, with only MD_Metadata/identificationInfo present,
    ''' "identificationInfo/MD_DataIdentification/citation" finds identificationInfo, then creates
    ''' MD_DataIdentification and citation.
    ''' </summary>
    Private Function createNotGroupTagNode(ByRef manager As XmlNamespaceManager, ByRef xmlTag As String) As XmlNode

        Dim tags() As String = xmlTag.Split("/")
        Dim tagString As String = ""
        Dim parentNode As XmlNode = Nothing
        Dim newParentNode As XmlNode
        Dim newChild As XmlNode
        Dim index1 As Integer
        Dim index2 As Integer
        Dim index3 As Integer

        '後ろから順に親ノードを取得
        If xmlTag <> "" Then
            For index1 = tags.GetUpperBound(0) To 0 Step -1
                For index2 = 0 To index1
                    tagString = tagString & "/" & tags(index2)
                Next
                ' Longest prefix first, so the first hit is the deepest existing ancestor on the
                ' path.
                parentNode = _xmlDoc.xmlDoc.SelectSingleNode(_xmlDoc.getTagWithPrefix("MD_Metadata" & tagString), manager)
                If parentNode IsNot Nothing Then Exit For
                tagString = ""
            Next index1
        End If

        'タグリストが取得できていなければMD_Metadataノードが座席ノード
        If parentNode Is Nothing Then
            ' Assumes the document has an MD_Metadata root. Otherwise newParentNode is Nothing and
            ' the Name check below throws NullReferenceException.
            newParentNode = _xmlDoc.xmlDoc.SelectSingleNode(_xmlDoc.getTagWithPrefix("MD_Metadata"), manager)
        Else
            newParentNode = parentNode
        End If

        '後ろから足りないタグを作成していく
        If newParentNode.Name = "MD_Metadata" Then
            index2 = 0
        Else
            ' If no tag equals the found element's Name, the For leaves index2 one past the last
            ' tag, so no elements are created and the found element is returned.
            For index2 = 0 To tags.GetUpperBound(0)
                If tags(index2) = newParentNode.Name Then
                    index2 += 1
                    Exit For
                End If
            Next
        End If

        ' An empty path returns the MD_Metadata element itself, as createGroupTagNode needs for
        ' single-segment groups.
        If xmlTag <> "" Then
            For index3 = index2 To tags.GetUpperBound(0)
                newChild = _xmlDoc.xmlDoc.CreateElement(tags(index3), clsXmlDocment.CNST_NAMESPACE)
                newParentNode.AppendChild(newChild)
                newParentNode = newChild
            Next index3
        End If

        Return newParentNode

    End Function

    ''' <summary>
    ''' Returns the _xmlGroupNo-th element matching MD_Metadata/group path, or Nothing. The path
    ''' comes from the _xmlGroupTag field; both callers pass that same field.
    ''' </summary>
    Private Function getGrouptTagNode(ByRef xmlGroupTag As String, ByRef manager As XmlNamespaceManager) As XmlNode
        Dim nodes As XmlNodeList
        Dim indexCount As Integer
        Dim targetnode As XmlNode

        nodes = _xmlDoc.xmlDoc.SelectNodes(_xmlDoc.getTagWithPrefix("MD_Metadata/" & _xmlGroupTag), manager)
        indexCount = 0
        targetnode = Nothing

        For Each groupNode As XmlNode In nodes
            indexCount += 1
            ' Counting starts at 1, so a group number of 3 with only two matches returns Nothing.
            If indexCount = _xmlGroupNo Then
                targetnode = groupNode
                Exit For
            End If
        Next groupNode

        getGrouptTagNode = targetnode
    End Function

End Class

''' <summary>
''' Carries whether the control's input is complete and valid, as set through AddPropInput or
''' RaiseEntryChange.
''' </summary>
Public Class entryEventArgs
    Inherits EventArgs

    Private _isEntry As Boolean

    Sub New(ByVal isEntry As Boolean)
        _isEntry = isEntry
    End Sub

    Public Property isEntry() As Boolean
        Set(ByVal value As Boolean)
            _isEntry = value
        End Set
        Get
            Return _isEntry
        End Get
    End Property
End Class

''' <summary>
''' Carries the text that RaiseMessage builds for a control: the tag description plus the Japanese
''' name and tag path.
''' </summary>
Public Class selectMessageEventArgs
    Inherits EventArgs

    Private _description As String

    Property Description() As String
        Set(ByVal value As String)
            _description = value
        End Set
        Get
            Return _description
        End Get
    End Property

    Private _tags As String

    Property Tags() As String
        Set(ByVal value As String)
            _tags = value
        End Set
        Get
            Return _tags
        End Get
    End Property
End Class
