' Holds one JMP 2.0 metadata XmlDocument, which each load rebuilds from the template file in
' _initFileName and then fills. loadXml copies a JMP 2.0 file's text into it through copyDocument,
' cloning template elements where the source repeats them. loadCSV and loadSurveyXML instead hand
' this instance to import classes that write into the template. Every lookup goes through
' getTagWithPrefix, which turns slash-separated element names into XPath under the prefix p bound
' to the metadata namespace. Saving and printing work on a separate copy made by CleanXMLDoc, in
' which values the panels mark as unused are cleared and empty elements dropped, so formPanels
' must be set before any of them.
Imports System.ComponentModel
Imports System.Xml
Imports System.Xml.Schema
Imports System.IO
Imports System.Windows.Forms

Public Class clsXmlDocment
    ''' <summary>
    ''' Namespace URI bound to the prefix p; every prefixed XPath in the class resolves to it, and
    ''' setSchemaSet registers the schema under it.
    ''' </summary>
    Public Const CNST_NAMESPACE As String = "http://zgate.gsi.go.jp/ch/jmp/"
    ''' <summary>
    ''' Root element name; getGroupTag and CreateSakiNode cut "MD_Metadata/" off by its length plus
    ''' one to get paths relative to the root.
    ''' </summary>
    Public Const CNST_ROOTNODE As String = "MD_Metadata"
    ''' <summary>
    ''' XPath 1.0 has no default namespace, so elements in the metadata namespace can only be
    ''' matched through a prefix; getTagWithPrefix writes this one before every step.
    ''' </summary>
    Private Const CNST_PREFIX As String = "p"
    ''' <summary>
    ''' Rebuilt from the document's NameTable after each template load; isMetadata20 and ChangeNow
    ''' use whichever manager exists at the moment they run.
    ''' </summary>
    Private _namespaceManager As XmlNamespaceManager
    Private _xmlDoc As XmlDocument
    Private _schemaSet As XmlSchemaSet
    Private _panels As clsFormPanels
    ''' <summary>
    ''' Destination of Save. It is set by loadXml on a non-template file or by an XML save, and
    ''' cleared to "" by the CSV and survey imports; an empty value makes Save fall back to the
    ''' dialog.
    ''' </summary>
    Private _fileName As String
    ''' <summary>
    ''' Template path: the origin.xml beside the assembly for the first constructor, or the given
    ''' file for the second; loadXml treats a file name equal to it as a template reload rather than
    ''' an import.
    ''' </summary>
    Private _initFileName As String
    ''' <summary>
    ''' Set only by the first constructor, and true only when the template file existed and was
    ''' loaded.
    ''' </summary>
    Private _isInitialized As Boolean
    Private _initializer As clsInitializer
    ''' <summary>
    ''' True after a successful import of a JMP 2.0, CSV or survey file; loadNew resets it, and a
    ''' template reload leaves it as it was.
    ''' </summary>
    Private _isFileLoaded As Boolean = False
    Private Const CNST_DEFAULT_XML As String = "origin.xml"
    Private Const CNST_SCHEMA_FILENAME As String = "jmp20.xsd"
    Private Const CNST_PRINTXSL_FILENAME As String = "print.xsl"
    ''' <summary>
    ''' Prefixed parent paths that CreateSakiNode has already expanded during the current
    ''' copyDocument; one entry per path stops the count-and-clone step from repeating for every
    ''' child of the same parent.
    ''' </summary>
    Private _CheckedXPath As IDictionary(Of String, Boolean) = New Dictionary(Of String, Boolean)
    ''' <summary>
    ''' Element whose text getDefaultFileName offers as the save name.
    ''' </summary>
    Private Const CNST_DEFAULT_SAVEFILENAMENODE As String = "MD_Metadata/fileIdentifier"

    ''' <summary>
    ''' When the template is missing nothing is loaded, so _xmlDoc and _namespaceManager stay
    ''' Nothing and isInitialized reports False for the caller to check.
    ''' </summary>
    Public Sub New(ByVal initializer As clsInitializer)
        _initializer = initializer
        _initFileName = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location) & "\" & CNST_DEFAULT_XML

        If File.Exists(_initFileName) Then
            ' The file name equals _initFileName, so loadXml takes its template branch: it loads
            ' the template and replaces %now%.
            Call loadXml(_initFileName)
            _isInitialized = True
        Else
            _isInitialized = False
        End If
    End Sub

    ''' <summary>
    ''' Makes the given file the template as well, so the load takes loadXml's template branch and
    ''' the file is loaded as it is; CleanXMLDoc uses this to wrap a temporary copy. isInitialized
    ''' stays False here.
    ''' </summary>
    Public Sub New(ByVal xmlFileName As String, ByVal initializer As clsInitializer)
        _initializer = initializer
        _initFileName = xmlFileName
        loadXml(xmlFileName)
    End Sub

    Public ReadOnly Property isFileLoaded() As Boolean
        Get
            Return _isFileLoaded
        End Get
    End Property

    Public ReadOnly Property isInitialized() As Boolean
        Get
            Return _isInitialized
        End Get
    End Property

    Public ReadOnly Property initFileName() As String
        Get
            Return _initFileName
        End Get
    End Property

    Public Property formPanels() As clsFormPanels
        Get
            Return _panels
        End Get
        Set(ByVal value As clsFormPanels)
            _panels = value
        End Set
    End Property

    Public ReadOnly Property schemaSet() As XmlSchemaSet
        Get
            Return _schemaSet
        End Get
    End Property

    Public ReadOnly Property xmlDoc() As XmlDocument
        Get
            Return _xmlDoc
        End Get
    End Property

    Public ReadOnly Property namespaceManager() As XmlNamespaceManager
        Get
            Return _namespaceManager
        End Get
    End Property

    ''' <summary>初期ファイルロード</summary>
    Public Sub loadNew()
        ' Cleared before loading because the template branch of loadXml never touches the flag.
        _isFileLoaded = False
        Call loadXml(_initFileName)
    End Sub

    ''' <summary>指定されたCSVからインポート</summary>
    Public Function loadCSV(ByVal fileName As String) As Boolean
        ' The CSV class both checks the format and writes the values in; import receives this
        ' instance, so the template and namespace manager must be in place before it runs.
        Dim schemaCheck As clsCSVXML = New clsCSVXML(_initializer)

        If schemaCheck.isJMP20CSV(fileName) = False Then
            MessageBox.Show("指定したファイルはサポートしていません。" _
                , "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If

        ' Starts from a fresh load of the template, so values from the previous document do not
        ' mix with the imported ones.
        _xmlDoc = New XmlDocument()
        _xmlDoc.Load(_initFileName)
        _namespaceManager = New XmlNamespaceManager(_xmlDoc.NameTable)
        _namespaceManager.AddNamespace(CNST_PREFIX, CNST_NAMESPACE)
        schemaCheck.import(Me, fileName)
        ' Cleared so that a later Save asks for a destination instead of writing XML over the CSV
        ' file.
        _fileName = ""
        setSchemaSet()
        _isFileLoaded = True

        Return True
    End Function

    Public Function loadSurveyXML(ByVal fileName As String) As Boolean
        Dim surveyXML As clsSurveyXML = New clsSurveyXML(_initializer)
        If surveyXML.isSurveyXML(fileName) = False Then
            MessageBox.Show( _
                    "指定したファイルは測量情報管理ファイルとしてサポートしていません。" _
                    , "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If
        _xmlDoc = New XmlDocument()
        _xmlDoc.Load(_initFileName)
        _namespaceManager = New XmlNamespaceManager(_xmlDoc.NameTable)
        _namespaceManager.AddNamespace(CNST_PREFIX, CNST_NAMESPACE)
        ' The survey class gets this instance before loadSurvey, which writes through it into the
        ' freshly loaded template.
        surveyXML.xmlDoc = Me
        surveyXML.loadSurvey(fileName)
        ' As with CSV imports, the next Save opens the dialog.
        _fileName = ""
        setSchemaSet()
        _isFileLoaded = True
        Return True
    End Function

    ''' <summary>指定されたXMLファイルからインポート</summary>
    ''' <remarks>※測量情報管理ファイルの可能性あり</remarks>
    Public Function loadXml(ByVal fileName As String) As Boolean
        Dim targetNode As XmlNode
        ' Runs first on every call, so _schemaSet is replaced even when the load is then refused.
        setSchemaSet()
        Dim schemaCheck As clsSurveyXML = New clsSurveyXML(_initializer)

        If schemaCheck.isSurveyXML(fileName) = True Then
            '測量情報管理ファイルがロードされた場合の判定、処理は
            'clsSurveyXML.loadSurvey, CheckNode handleErrorNodeメソッドに移行
            MessageBox.Show( _
                    "[" & fileName & "]は、測量情報管理ファイルです。" _
                    , "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        Else
            ' A file other than the template is imported by copying its text into a fresh
            ' template; the template itself is simply reloaded.
            If _initFileName <> fileName Then
                If isMetadata20(fileName) = False Then
                    Return False
                End If

                _xmlDoc = New XmlDocument()
                ' Attaching the schema set does not make Load validate; XmlDocument validates only
                ' when Validate is called.
                _xmlDoc.Schemas = _schemaSet
                _xmlDoc.Load(_initFileName)
                _namespaceManager = New XmlNamespaceManager(_xmlDoc.NameTable)
                _namespaceManager.AddNamespace(CNST_PREFIX, CNST_NAMESPACE)

                Dim xml2_XmlDoc As New XmlDocument
                ' With no resolver, a DTD or external entity referenced by the file is not fetched
                ' while loading.
                xml2_XmlDoc.XmlResolver = Nothing
                'JMP2.0ファイルを読み込む
                Try
                    xml2_XmlDoc.Load(fileName)
                Catch ex As Exception
                    MessageBox.Show("[" & fileName & "]を開くときに、以下のエラーが発生しました。" _
                      & System.Environment.NewLine & ex.Message _
                      , "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
                End Try

                Windows.Forms.Cursor.Current = Cursors.WaitCursor
                ' Grows repeated elements in _xmlDoc, copies the text values across and warns once
                ' if some value found no place.
                copyDocument(xml2_XmlDoc, _xmlDoc)
                '指定された内容を削除
                targetNode = xmlDoc.SelectSingleNode(getTagWithPrefix("MD_Metadata/identificationInfo/MD_DataIdentification/abstract"), _namespaceManager)
                ' Strips the fixed JGD2011 sentence that AddYoyakuText appends on save, so
                ' repeated load and save does not stack it. The first Replace removes it together
                ' with the line break AddYoyakuText put before it, which the parser reads as a
                ' line feed alone. The second removes it when it is the whole text. Replace
                ' removes every occurrence, not only the trailing one.
                If targetNode IsNot Nothing AndAlso targetNode.InnerText.EndsWith(CNST_TENKYO_ADDTEXT) Then
                    targetNode.InnerText = targetNode.InnerText.Replace(vbLf + CNST_TENKYO_ADDTEXT, "").Replace(CNST_TENKYO_ADDTEXT, "")
                End If
                Windows.Forms.Cursor.Current = Cursors.Default

                ' Remembered so that Save writes back to the imported file.
                _fileName = fileName
                _isFileLoaded = True
            Else
                _xmlDoc = New XmlDocument()
                _xmlDoc.Schemas = _schemaSet
                _xmlDoc.Load(_initFileName)
                ' Replaced here as well as on every save, so template elements holding %now% show
                ' today's date in the form.
                Call ChangeNow(_xmlDoc)
                _namespaceManager = New XmlNamespaceManager(_xmlDoc.NameTable)
                _namespaceManager.AddNamespace(CNST_PREFIX, CNST_NAMESPACE)
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Returns True when the dialog is confirmed under either filter, and False when validation or
    ''' the dialog is cancelled.
    ''' </summary>
    Public Function SaveWithDialog(ByRef parentForm As Form) As Boolean
        If Me.validateWithForm(parentForm, ValidateBaseButtons.OKCancel) = Windows.Forms.DialogResult.Cancel Then
            Return False
        End If

        Dim dialog As SaveFileDialog = New SaveFileDialog()
        AddHandler dialog.FileOk, AddressOf FileDialog_FileOkEventHandler
        ' FileDialog_FileOkEventHandler asks about overwriting after it has added the extension,
        ' so the built-in prompt, which would check the name before that, is turned off.
        dialog.OverwritePrompt = False
        dialog.FileName = Me.getDefaultFileName()
        dialog.Filter = "JMP2.0ファイル(*.xml)|*.xml|CSVファイル(*.csv)|*.csv"

        If dialog.ShowDialog(parentForm) = Windows.Forms.DialogResult.OK Then
            ' Filter 1 is XML and 2 is CSV, in the order of the Filter string.
            If dialog.FilterIndex = 1 Then
                Dim cleanXmlDoc As XmlDocument
                ' getCleanXmlDoc returns a separate document, so the %now% date and the appended
                ' sentence reach the file but not _xmlDoc.
                cleanXmlDoc = ChangeNow(getCleanXmlDoc())
                Call AddYoyakuText(cleanXmlDoc, parentForm)
                Call SaveChangeCharactorSet(cleanXmlDoc, dialog.FileName)
                ' Only the XML branch records the file; after a CSV save, the next Save still
                ' targets the previously recorded file or opens the dialog.
                _fileName = dialog.FileName
            ElseIf dialog.FilterIndex = 2 Then
                Dim csvIO As clsCSVXML = New clsCSVXML(_initializer)
                ' The same combo that AddYoyakuText reads decides the sentence: the default
                ' panel's when it is current, otherwise the one on the データの概要_概要 panel. export
                ' receives the sentence or "" rather than an edited document.
                If _panels.CurrentPanel Is _panels.DefaultPanel Then
                    If CType(_panels.DefaultPanel, uc簡易).cmbAddYoyaku.cmbCombo.Text <> "" Then
                        csvIO.export(Me, dialog.FileName, CNST_TENKYO_ADDTEXT)
                    Else
                        csvIO.export(Me, dialog.FileName, "")
                    End If
                Else
                    If CType(_panels.Panels("データの概要_概要"), uc概要_基本情報).cmbAddYoyaku.cmbCombo.Text <> "" Then
                        csvIO.export(Me, dialog.FileName, CNST_TENKYO_ADDTEXT)
                    Else
                        csvIO.export(Me, dialog.FileName, "")
                    End If
                End If
            End If
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' Writes the cleaned document with %now% replaced, but skips validation and the abstract
    ''' sentence; any exception while cleaning or writing becomes False.
    ''' </summary>
    Public Function SaveWithDialogXMLOnly(ByRef parentForm As Form) As Boolean
        Dim dialog As SaveFileDialog = New SaveFileDialog()

        AddHandler dialog.FileOk, AddressOf FileDialog_FileOkEventHandler
        dialog.OverwritePrompt = False
        dialog.FileName = Me.getDefaultFileName()
        dialog.Filter = "JMP2.0ファイル(*.xml)|*.xml"

        If dialog.ShowDialog(parentForm) = Windows.Forms.DialogResult.OK Then
            Try
                Dim cleanXmlDoc As XmlDocument
                cleanXmlDoc = ChangeNow(getCleanXmlDoc())
                Call SaveChangeCharactorSet(cleanXmlDoc, dialog.FileName)
                _fileName = dialog.FileName
                Return True
            Catch ex As Exception
                Return False
            End Try
        End If

        Return False
    End Function

    ''' <summary>上書き保存(ファイルが読み込まれている場合のみ)</summary>
    Public Function Save(ByRef parentForm As Form) As Boolean
        If _fileName <> "" Then
            If Me.validateWithForm(parentForm, ValidateBaseButtons.OKCancel) = Windows.Forms.DialogResult.Cancel Then
                Return False
            End If

            Dim cleanXmlDoc As XmlDocument
            parentForm.Cursor = Cursors.WaitCursor
            cleanXmlDoc = ChangeNow(getCleanXmlDoc())
            Call AddYoyakuText(cleanXmlDoc, parentForm)
            Call SaveChangeCharactorSet(cleanXmlDoc, _fileName)
            parentForm.Cursor = Cursors.Default
            Return True
        End If

        Return SaveWithDialog(parentForm)
    End Function

    ''' <summary>クリーンなxmlDocumentを取得</summary>
    Public Function getCleanXmlDoc() As XmlDocument
        CType(_panels.DefaultPanel, uc簡易).RemoveZahyoComboEventHandler()
        getCleanXmlDoc = CleanXMLDoc(_xmlDoc, _panels)
        CType(_panels.DefaultPanel, uc簡易).AddZahyoComboEventHandler()
    End Function

    ''' <summary>印刷プレビュー表示</summary>
    Public Sub ShowPrintPage(ByVal parentForm As Form)
        Dim styleSheetPath As String
        Dim strXmlXslProcess As String
        Dim newStyleSheet As XmlProcessingInstruction
        Dim printWindow As frmPrint = New frmPrint()
        Dim tempXML As String
        Dim targetXmlDoc As XmlDocument = Me.getCleanXmlDoc()
        Dim tempName As String

        'xslのパスを取得
        styleSheetPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location) & "\" & CNST_PRINTXSL_FILENAME
        ' If print.xsl is missing, the preview is not shown at all.
        If File.Exists(styleSheetPath) = False Then
            MessageBox.Show("印刷用テンプレートファイル(print.xsl、code.xsl)ファイルが不正です。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        'xml-stylesheetタグを作成するための文字列を作る
        strXmlXslProcess = "type='text/xsl' href='" & styleSheetPath & "'"
        'ProcessingInstructionオブジェクトを作成する
        newStyleSheet = targetXmlDoc.CreateProcessingInstruction( _
            "xml-stylesheet", _
            strXmlXslProcess)
        ' MD_Metadataノードの前に挿入
        targetXmlDoc.InsertAfter(newStyleSheet, targetXmlDoc.ChildNodes(0))

        '一時ファイルの作成
        'Path.GetTempFileName() でファイル作成後、削除してextensionを変えたファイル名を作る
        tempName = Path.GetTempFileName
        File.Delete(tempName)
        tempXML = tempName & ".xml"

        '保留の内容を追加
        Call AddYoyakuText(targetXmlDoc, parentForm)

        '一時ファイルに書き込み、表示
        Call ChangeNow(targetXmlDoc)
        targetXmlDoc.Save(tempXML)
        ' The temporary file is deleted only after the modal dialog closes, because the browser
        ' reads it while the form is shown.
        printWindow.WebBrowser1.Navigate(tempXML)
        printWindow.ShowDialog(parentForm)
        printWindow.Dispose()
        File.Delete(tempXML)
    End Sub

    ''' <summary>入力チェックを一括して行う</summary>
    Public Function validateWithForm(ByVal parentForm As Form, ByVal buttons As ValidateBaseButtons) As DialogResult

        Dim validater As clsValidateBase
        If _panels.CurrentPanel Is _panels.DefaultPanel Then
            validater = New clsDefaultValidater()
            CType(validater, clsDefaultValidater).ucCommon = _panels.CurrentPanel
        Else
            validater = New clsPanelsValidater()
            CType(validater, clsPanelsValidater).formPanels = _panels
            CType(validater, clsPanelsValidater).xmlDoc = Me
        End If

        Return validater.ValidateWithForm(parentForm, buttons)
    End Function

    ''' <summary>
    ''' Prefixes the first step and each step after a slash; for example,
    ''' "MD_Metadata/identificationInfo[2]/abstract" becomes
    ''' "p:MD_Metadata/p:identificationInfo[2]/p:abstract". Predicates pass unchanged, and the input
    ''' must be a relative path with no leading slash.
    ''' </summary>
    Public Function getTagWithPrefix(ByVal tag As String) As String
        getTagWithPrefix = tag
        getTagWithPrefix = getTagWithPrefix.Replace("/", "/p:")
        getTagWithPrefix = CNST_PREFIX & ":" & getTagWithPrefix
    End Function

    ''' <summary>
    ''' Climbs from the node through its element ancestors, prepending each name, and stops at the
    ''' document node; an abstract element yields
    ''' "MD_Metadata/identificationInfo/MD_DataIdentification/abstract". The node must be an
    ''' element, or the path stays "" and the trailing-slash Substring has nothing to cut.
    ''' </summary>
    Public Function getXpath(ByRef targetNode As XmlNode) As String
        Dim node As XmlNode
        Dim xPath As String = ""

        node = targetNode
        Do While (node Is Nothing) = False And TypeOf node Is XmlElement = True
            xPath = node.Name & "/" & xPath
            node = node.ParentNode
        Loop
        Return xPath.Substring(0, xPath.Length - 1)
    End Function

    ''' <summary>ポジション付きxpath取得</summary>
    Public Function getXPathWithPosition(ByRef targetNode As XmlNode, ByRef xmlDoc As XmlDocument) As String
        Dim node As XmlNode
        Dim xPath As String = ""
        Dim position As Integer
        Dim nodes As XmlNodeList

        node = targetNode.ParentNode
        ' Stops at the document node, whose ParentNode is Nothing, so the root element is the last
        ' step to get an index.
        Do While node.ParentNode IsNot Nothing
            nodes = node.ParentNode.SelectNodes(getTagWithPrefix(node.Name), namespaceManager)
            position = 0
            For i As Integer = 1 To nodes.Count
                If nodes(i - 1) Is node Then
                    position = i
                    Exit For
                End If
            Next
            xPath = node.Name & "[" & position.ToString & "]/" & xPath
            node = node.ParentNode
        Loop
        xPath = xPath & targetNode.Name
        Return xPath
    End Function

    ''' <summary>指定されたxmlタグのグループ化された親タグ取得</summary>
    Public Function getGroupTag(ByVal xmlTag As String, ByRef groupCount As Integer) As String
        If xmlTag.Trim = "" Then Return ""

        Dim xPath() As String
        Dim nodes As XmlNodeList
        Dim work1 As String
        Dim work2 As String

        xPath = xmlTag.Split("/"c)
        work1 = CNST_ROOTNODE

        For Each work2 In xPath
            ' A leading MD_Metadata step in xmlTag is skipped, since work1 already starts at the
            ' root.
            If work2 <> CNST_ROOTNODE Then
                work1 = work1 & "/" & work2
                nodes = _xmlDoc.SelectNodes(getTagWithPrefix(work1), namespaceManager)
                If nodes.Count > 1 Then
                    groupCount = nodes.Count
                    Return work1.Substring(CNST_ROOTNODE.Length + 1)
                End If
            End If
        Next

        Return ""
    End Function

    ''' <summary>
    ''' Clearing the set keeps clone decisions from a previous import from suppressing expansion in
    ''' this one; the copy starts from the children of each top-level node.
    ''' </summary>
    Private Sub copyDocument(ByRef motoDoc As XmlDocument, ByRef sakiDoc As XmlDocument)
        _CheckedXPath.Clear()
        For Each pNode As XmlNode In motoDoc.ChildNodes
            copyNodes(pNode.ChildNodes, sakiDoc, motoDoc, _initializer)
        Next

        ' Checked only after the whole copy, so all clones already exist when the paths are
        ' matched.
        CheckNode(sakiDoc, motoDoc)
    End Sub

    ''' <summary>主にグループ化によるノードコピーの前処理
    ''' </summary>
    Private Sub copyNodes(ByRef nodes As XmlNodeList, ByRef sakiDoc As XmlDocument, ByRef motoDoc As XmlDocument, ByRef initializer As clsInitializer)
        For Each cNode As XmlNode In nodes
            CreateSakiNode(motoDoc, sakiDoc, cNode, initializer)
            If cNode.ChildNodes.Count = 0 AndAlso cNode.InnerText <> "" Then
                CopyNode(motoDoc, sakiDoc, cNode.ParentNode)
            End If
            copyNodes(cNode.ChildNodes, sakiDoc, motoDoc, initializer)
        Next
    End Sub

    ''' <summary>
    ''' Shows the message at most once, at the first source value whose element path has no match in
    ''' the destination, and stops checking there.
    ''' </summary>
    Private Sub CheckNode(ByRef sakiDoc As XmlDocument, ByRef motoDoc As XmlDocument)
        For Each cNode As XmlNode In motoDoc.ChildNodes
            If existsNode(sakiDoc, cNode.ChildNodes) = False Then
                MessageBox.Show( _
                    "繰り返しの上限値を超えているため、取り込めないデータがあります。" _
                    , "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>
    ''' For every text leaf, looks up the parent element's fully indexed path; for example,
    ''' "MD_Metadata[1]/identificationInfo[3]/MD_DataIdentification[1]/abstract" finds nothing when
    ''' the destination has only two identificationInfo elements, and the method returns False. The
    ''' recursion returns at the first miss.
    ''' </summary>
    Private Function existsNode(ByRef sakiDoc As XmlDocument, ByVal motoNodes As XmlNodeList) As Boolean
        Dim sakiNodes As XmlNodeList
        Dim xPath As String = ""

        '空ノードが存在すれば、コピー先も同じノードが存在するはず
        For Each cNode As XmlNode In motoNodes
            If cNode.ChildNodes.Count = 0 AndAlso TypeOf cNode Is XmlText Then
                xPath = getXPathWithPosition(cNode.ParentNode, cNode.OwnerDocument)
                sakiNodes = sakiDoc.SelectNodes(getTagWithPrefix(xPath), namespaceManager)
                If sakiNodes.Count = 0 Then
                    Return False
                End If
            End If
            If existsNode(sakiDoc, cNode.ChildNodes) = False Then
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>テキストをコピー</summary>
    Private Sub CopyNode(ByRef motoDoc As XmlDocument, ByRef sakiDoc As XmlDocument, ByRef targetNode As XmlNode)
        Dim nodeCount As Integer
        Dim position As Integer
        Dim node As XmlNode
        Dim targetPath As String = ""
        Dim nodes As XmlNodeList
        Dim newNode As XmlNode

        node = targetNode
        Do While node.ParentNode IsNot Nothing
            nodes = motoDoc.SelectNodes(getTagWithPrefix(getXPathWithPosition(node, motoDoc)), namespaceManager)
            position = 0
            nodeCount = nodes.Count
            If nodeCount > 1 Then
                For i As Integer = 1 To nodeCount
                    If nodes(i - 1) Is node Then
                        position = i
                        Exit For
                    End If
                Next
            End If
            If position <> 0 Then
                targetPath = node.Name & "[" & position.ToString & "]/" & targetPath
            Else
                targetPath = node.Name & "/" & targetPath
            End If
            node = node.ParentNode
        Loop
        targetPath = targetPath.Substring(0, targetPath.Length - 1)
        'コピー先に合うノードが存在しているか
        newNode = sakiDoc.SelectSingleNode(getTagWithPrefix(targetPath), namespaceManager)
        If newNode IsNot Nothing Then
            newNode.InnerText = targetNode.InnerText
        End If
    End Sub

    ''' <summary>
    ''' Makes the destination hold as many copies of the node's parent element as the source has at
    ''' that place. For example, three identificationInfo elements in the source against one in the
    ''' template insert two deep clones of the template's one, right after it. Expansion happens
    ''' only for paths the initializer knows by tag name and that exist in the destination, and
    ''' surplus destination copies are never removed.
    ''' </summary>
    Private Sub CreateSakiNode(ByRef motoDoc As XmlDocument, ByRef sakiDoc As XmlDocument, ByRef targetNode As XmlNode, ByRef initializer As clsInitializer)
        Dim targetPath As String
        Dim cNodes As XmlNodeList
        Dim data As initData
        Dim cSakiNodes As XmlNodeList
        Dim newNode As XmlNode

        targetPath = getTagWithPrefix(getXPathWithPosition(targetNode.ParentNode, motoDoc))
        ' Every child of one parent produces the same path, so this check makes the counting and
        ' cloning run once per parent occurrence.
        If _CheckedXPath.ContainsKey(targetPath) Then
            ' 既に処理済みの場合、スキップ
            Exit Sub
        End If

        _CheckedXPath.Add(targetPath, True)
        cNodes = motoDoc.SelectNodes(targetPath, namespaceManager)
        If cNodes.Count <> 1 Then

            ' The lookup key is the parent's tag path without the leading "MD_Metadata/", e.g.
            ' "identificationInfo/MD_DataIdentification"; elements without init data are not
            ' expanded.
            data = initializer.getInitDataKeyIsTagName(getXpath(targetNode.ParentNode).Substring(CNST_ROOTNODE.Length + 1))
            If data Is Nothing Then Exit Sub

            cSakiNodes = sakiDoc.SelectNodes(targetPath, namespaceManager)
            If cSakiNodes.Count = 0 Then Exit Sub
            If cSakiNodes.Count < cNodes.Count Then
                For i As Integer = 1 To cNodes.Count - cSakiNodes.Count
                    ' Each clone is inserted right after the first existing element, so the new
                    ' copies sit next to it and carry its template children.
                    newNode = cSakiNodes(0).Clone
                    cSakiNodes(0).ParentNode.InsertAfter(newNode, cSakiNodes(0))
                Next
            End If
        End If
    End Sub
    ''' <summary>不要ノードを削除したXmlDocumentを生成して返す </summary>
    Private Function CleanXMLDoc(ByRef originXmlDoc As XmlDocument, panels As clsFormPanels) As XmlDocument
        Dim newXmlDoc As XmlDocument
        Dim newClsXmlDoc As clsXmlDocment
        Dim tempXML As String
        Dim tempName As String

        '不要ノードを削除したXMLを作成する。
        '一時ファイルの作成
        'GetTempFileName() でファイル作成後、削除してextensionを変えたファイル名を作る
        tempName = Path.GetTempFileName
        File.Delete(tempName)
        tempXML = tempName & ".xml"

        '起動時に読み込んだファイルは外部ファイルを参照するため、
        '一時ファイルにコピーして読み込み(ファイル、ノード追加チェック用)
        newXmlDoc = CType(originXmlDoc.Clone, XmlDocument)
        newXmlDoc.Save(tempXML)
        ' The second constructor takes loadXml's template branch, which loads the temporary file
        ' as it is and replaces %now%; the file can go at once, since the document is then in
        ' memory.
        newClsXmlDoc = New clsXmlDocment(tempXML, _initializer)
        File.Delete(tempXML)

        'ノードの存在しないデータを削除
        'ファイル読み込み時、コントロールのsetValue時にcurrentNodeに値を入れる
        'パネルに定義されていない(Nameから取得)ノードは別途（origin.xml）で処理する
        'visibility = none のコントロールがデータを持っている場合（保留、Noneが隠されていない）、
        'データ(currentNode.text)をクリアする

        '元のXMLを再構成するため、定義されていないノードを削除
        For Each tmp As ucCommon In panels.Panels.Values
            If TypeOf tmp Is ucEnd = False Then
                tmp.SetXmlNode(newClsXmlDoc)
            End If
            Me.cleanPanelNodes(Me.xmlDoc, tmp)
        Next
        'ノードが存在して値がないとき削除
        DeleteNode(newClsXmlDoc.xmlDoc.ChildNodes)
        '定義されていないノードを復活
        For Each tmp As ucCommon In panels.Panels.Values
            If TypeOf tmp Is ucEnd = False Then
                tmp.SetXmlNode(Me)
            End If
        Next

        Return newClsXmlDoc.xmlDoc
    End Function

    'visibility = 利用しない、入力しないのコントロールをクリアする
    '以下に該当する項目はクリアされない。（定義されていないと扱う）
    '　採用しない選択項目（取得できない...)
    '　origin.xmlで定義されている場合
    '　工程メタデータ、派生データメタデータ、欠損部分データメタデータ、更新履歴メタデータ等
    Private Sub cleanPanelNodes(ByVal xmldoc As XmlDocument, ByVal panel As ucCommon)
        If panel.ControlEnabled = False And panel Is _panels.DefaultPanel = False Then
            cleanNodes(xmldoc, panel.Controls)
        Else
            cleanPanelCommonNodes(xmldoc, panel.Controls)
        End If
    End Sub

    ''' <summary>
    ''' Recurses through all nested controls, so ucControlCommon instances inside containers are
    ''' reached; controls with no currentNode are skipped.
    ''' </summary>
    Private Sub cleanNodes(ByRef xmlDoc As XmlDocument, ByRef controls As Control.ControlCollection)
        For Each c As Control In controls
            If TypeOf c Is ucControlCommon Then
                If CType(c, ucControlCommon).currentNode IsNot Nothing Then CType(c, ucControlCommon).currentNode.InnerText = ""
            End If
            cleanNodes(xmlDoc, c.Controls)
        Next
    End Sub

    ''' <summary>
    ''' Recurses through nested controls the same way to reach every ucPanelCommon, whatever its
    ''' depth.
    ''' </summary>
    Private Sub cleanPanelCommonNodes(ByRef xmlDoc As XmlDocument, ByVal controls As Control.ControlCollection)
        For Each c As Control In controls
            If TypeOf c Is ucPanelCommon Then
                cleanValidateGroupNodes(xmlDoc, CType(c, ucPanelCommon))
            End If
            cleanPanelCommonNodes(xmlDoc, c.Controls)
        Next
    End Sub

    ''' <summary>
    ''' A group keeps its values when either isForceValidate or isValidateTarget is true.
    ''' </summary>
    Private Sub cleanValidateGroupNodes(ByRef xmldoc As XmlDocument, ByRef panelCommon As ucPanelCommon)
        For Each grp As validateGroup In panelCommon.validateGroupList
            If grp.isForceValidate = False AndAlso grp.isValidateTarget = False Then
                For Each c As ucControlCommon In grp.controls
                    If c.currentNode IsNot Nothing Then c.currentNode.InnerText = ""
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' NextSibling is read before a possible RemoveChild, because a removed node has no siblings
    ''' and the walk would stop. A node whose InnerText is "" is removed with its whole subtree,
    ''' attributes included, such as an element holding only empty children; otherwise its children
    ''' are pruned the same way. An empty list makes Item(0) Nothing, so nothing happens.
    ''' </summary>
    Private Sub DeleteNode(ByRef pNodes As XmlNodeList)
        Dim cNode As XmlNode
        Dim currentNode As XmlNode

        cNode = pNodes.Item(0)
        While Not cNode Is Nothing
            currentNode = cNode
            cNode = cNode.NextSibling
            If currentNode.InnerText = "" Then
                currentNode.ParentNode.RemoveChild(currentNode)
            Else
                DeleteNode(currentNode.ChildNodes)
            End If
        End While
    End Sub


    ''' <summary>保留項目のテキストをabstractに追加する</summary>
    Private Sub AddYoyakuText(ByVal xmlDoc As XmlDocument, ByVal parentForm As Form)
        Dim locNode As XmlNode

        If ReferenceEquals(_panels.CurrentPanel, _panels.DefaultPanel) Then
            If CType(_panels.DefaultPanel, uc簡易).cmbAddYoyaku.cmbCombo.Text <> "" Then
                locNode = xmlDoc.SelectSingleNode(getTagWithPrefix("MD_Metadata/identificationInfo/MD_DataIdentification/abstract"), _namespaceManager)
                If locNode IsNot Nothing AndAlso locNode.InnerText.EndsWith(CNST_TENKYO_ADDTEXT) = False Then
                    locNode.InnerText = locNode.InnerText & Environment.NewLine & CNST_TENKYO_ADDTEXT
                End If
            End If
        ElseIf CType(_panels.Panels("データの概要_概要"), uc概要_基本情報).cmbAddYoyaku.cmbCombo.Text <> "" Then
            locNode = xmlDoc.SelectSingleNode(getTagWithPrefix("MD_Metadata/identificationInfo/MD_DataIdentification/abstract"), _namespaceManager)
            If locNode IsNot Nothing AndAlso locNode.InnerText.EndsWith(CNST_TENKYO_ADDTEXT) = False Then
                locNode.InnerText = locNode.InnerText & Environment.NewLine & CNST_TENKYO_ADDTEXT
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds a new set on every call; Add reads jmp20.xsd from the assembly folder at once, so a
    ''' missing or invalid schema file raises an exception here.
    ''' </summary>
    Private Sub setSchemaSet()
        Dim styleSheetPath As String

        'xsdのパスを取得
        _schemaSet = New XmlSchemaSet
        styleSheetPath = Path.GetDirectoryName( _
            System.Reflection.Assembly.GetExecutingAssembly.Location) & "\" & CNST_SCHEMA_FILENAME
        _schemaSet.Add(CNST_NAMESPACE, styleSheetPath)
    End Sub

    ''' <summary>
    ''' Accepts only files with a .xml extension, in any case, that parse and whose
    ''' metadataStandardName is exactly "JMP" and metadataStandardVersion exactly "2.0"; each
    ''' failure shows a message and returns False. The lookup uses the _namespaceManager of the
    ''' previous load.
    ''' </summary>
    Private Function isMetadata20(ByVal fileName As String) As Boolean

        '基本チェック用、スキーマにもアノテーションとして定義あり
        Dim xml2_XmlDoc As New XmlDocument
        xml2_XmlDoc.XmlResolver = Nothing
        'JMP2.0ファイルを読み込む
        If Path.GetExtension(fileName).ToUpper() <> ".XML" Then
            MessageBox.Show( _
                    "[" & fileName & "]は、JMP2.0形式のファイルではありません。" _
                    , "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If
        Try
            xml2_XmlDoc.Load(fileName)
        Catch ex As Exception
            MessageBox.Show("[" & fileName & "]を開くときに、以下のエラーが発生しました。" _
                  & System.Environment.NewLine & ex.Message _
                  , "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End Try

        Dim checkerList As IDictionary(Of String, String)
        Dim tmpNode As XmlNode
        checkerList = New Dictionary(Of String, String)
        checkerList.Add("MD_Metadata/metadataStandardName", "JMP")
        checkerList.Add("MD_Metadata/metadataStandardVersion", "2.0")
        For Each checker As KeyValuePair(Of String, String) In checkerList
            Try
                ' Any exception from the lookup is reported the same way as a wrong value.
                tmpNode = xml2_XmlDoc.SelectSingleNode(getTagWithPrefix(checker.Key), namespaceManager)
            Catch ex As Exception
                MessageBox.Show( _
                     "[" & fileName & "]は、JMP2.0形式のファイルではありません。" _
                     , "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return False
            End Try

            If tmpNode IsNot Nothing AndAlso tmpNode.InnerText = checker.Value Then
                '正常
            Else
                MessageBox.Show( _
                     "[" & fileName & "]は、JMP2.0形式のファイルではありません。" _
                     , "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return False
            End If
        Next

        Return True
    End Function

    ''' <summary>保存時のデフォルトファイル名を取得 </summary>
    ''' <remarks>ファイル名では使用できない文字があればそれを除く</remarks>
    Private Function getDefaultFileName() As String
        Dim node As XmlNode = _xmlDoc.SelectSingleNode(getTagWithPrefix(CNST_DEFAULT_SAVEFILENAMENODE), _namespaceManager)
        Dim initialFileName As String = ""
        If node.InnerText <> "" Then
            initialFileName = node.InnerText
        End If
        Dim invalidChars() As Char
        invalidChars = Path.GetInvalidFileNameChars()
        Dim outputText As String = ""
        Dim isInvalidChar As Boolean
        isInvalidChar = False
        For i As Integer = 0 To initialFileName.Length - 1
            isInvalidChar = False
            For Each ch As Char In invalidChars
                If initialFileName.Substring(i, 1).IndexOf(ch) <> -1 Then
                    isInvalidChar = True
                    Exit For
                End If
            Next
            If isInvalidChar = False Then
                outputText = outputText & initialFileName.Substring(i, 1)
            End If
        Next

        Return outputText
    End Function

    ''' <summary>SaveDialog.FileOkEventHandler</summary>
    Private Sub FileDialog_FileOkEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        Dim FileDialog As SaveFileDialog = DirectCast(sender, SaveFileDialog)
        Dim newFilePath As String = ""
        Dim filePath As String
        Dim answer As DialogResult

        filePath = FileDialog.FileName
        Select Case FileDialog.FilterIndex
            Case 1
                'XMLかどうか
                If Path.GetExtension(filePath).ToUpper() <> ".XML" Then
                    '拡張子以外でもドットが入る可能性あり
                    newFilePath = filePath & ".xml"
                Else
                    newFilePath = filePath
                End If
            Case 2
                If Path.GetExtension(filePath).ToUpper() <> ".CSV" Then
                    newFilePath = filePath & ".csv"
                Else
                    newFilePath = filePath
                End If
        End Select

        If File.Exists(newFilePath) = True Then
            answer = MessageBox.Show("ファイル " & newFilePath & " は既に存在します。" + Environment.NewLine + "置き換えますか？" _
                                    , "名前を付けて保存", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            If answer = DialogResult.No Then
                e.Cancel = True
            End If
        End If
        FileDialog.FileName = newFilePath
    End Sub

    ''' <summary>%now%文字列を日付に変換する</summary>
    Public Function ChangeNow(ByVal xmlDoc As XmlDocument) As XmlDocument
        Dim nodes As XmlNodeList
        nodes = xmlDoc.SelectNodes(".//*[text()='%now%']", _namespaceManager)
        For Each node As XmlNode In nodes
            node.InnerText = Today.Year.ToString("0000") & "-" + Today.Month.ToString("00") & "-" + Today.Day.ToString("00")
        Next
        Return xmlDoc
    End Function

    ''' <summary>CharactorSetの値に合わせたXML内容を保存</summary>
    '#最新の仕様ではエンコード指定の意味がない。
    'http://www.w3.org/TR/REC-xml/
    '> All XML processors MUST be able to read entities in both the UTF-8 and UTF-16.
    '参照：EncodingType
    'http://msdn.microsoft.com/ja-jp/library/hex06.encodingtype.aspx
    'UTF-16はサロゲート非対応
    '結果：出力エンコードはUTF-8のみ保証
    Private Sub SaveChangeCharactorSet(ByVal xmlDoc As XmlDocument, ByVal fileName As String)
        'Shift JIS または UTF-8（メタデータ利用者が選択する）、
        '原則的には "UTF-8"。UTF-8以外のエンコードはシステムによっては出力できないため、
        Dim targetNode As XmlNode = xmlDoc.SelectSingleNode(Me.getTagWithPrefix("MD_Metadata/characterSet"), _namespaceManager)
        ' The character set code alone picks the encoding: 023 writes Shift_JIS, any other code
        ' UTF-8. Encoding.GetEncoding("UTF-8") emits a byte order mark.
        If targetNode.InnerText <> "023" Then
            'エンコードを指定すればnodeの<?ファイルの記述は削除される。
            Dim e As XmlTextWriter = New XmlTextWriter(fileName, System.Text.Encoding.GetEncoding("UTF-8"))
            e.Formatting = Formatting.Indented
            xmlDoc.Save(e)
            ' Close flushes the writer and releases the file, so the output is complete when the
            ' method returns.
            e.Close()
        ElseIf targetNode.InnerText = "023" Then
            Dim e As XmlTextWriter = New XmlTextWriter(fileName, System.Text.Encoding.GetEncoding("Shift_Jis"))
            e.Formatting = Formatting.Indented
            xmlDoc.Save(e)
            e.Close()
        End If
    End Sub
End Class
