''' <summary>
''' Loads a Shift_JIS comma-separated definition file into a dictionary of initData rows keyed by
''' each row's no, then copies those definitions onto ucControlCommon controls matched through their
''' AddPropControlNo. Loading happens once, in the constructor, and isInitialized records whether it
''' ran, which needs both the definition file and the clsXmlDocment's initFileName to exist. After
''' that, callers pass each control to setValues, setCode, setInitValue or setDependentControl. The
''' code-list and dependency variants read further CSV files from the CODE folder beside the
''' executing assembly again on every call. getInitDataKeyIsTagName finds a row by its XML tag with
''' a linear scan.
''' </summary>
Public Class clsInitializer
    Private Const CNST_FILENAME As String = "format.csv"
    Private Const CNST_CODEFILE_FOLDER As String = "CODE"
    ''' <summary>
    ''' Filled only by initialize. When two rows share the same no, the first one read is kept and
    ''' later ones are dropped.
    ''' </summary>
    Private _initDatas As IDictionary(Of String, initData) = New Dictionary(Of String, initData)
    Private _isInitialized As Boolean

    Public Sub New()
        Dim fileName As String

        ' Default source is format.csv in the folder that holds the executing assembly, joined
        ' with a backslash.
        fileName = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location) & "\" & CNST_FILENAME
        _isInitialized = Initialize(fileName, New clsXmlDocment(Nothing))
    End Sub
    Public Sub New(ByVal fileName As String)
        _isInitialized = Initialize(fileName, New clsXmlDocment(Nothing))
    End Sub
    Public ReadOnly Property isInitialized As Boolean
        Get
            Return _isInitialized
        End Get
    End Property
    Public ReadOnly Property InitDatas As IDictionary(Of String, initData)
        Get
            Return _initDatas
        End Get
    End Property
    ''' <summary>
    ''' Returns the first loaded row, in dictionary enumeration order, whose xmlTag equals the
    ''' adjusted tag, or Nothing when no row matches.
    ''' </summary>
    Public Function getInitDataKeyIsTagName(ByVal tagValue As String) As initData
        Dim pInitData As initData
        Dim targetTag As String

        targetTag = tagValue
        ' Drops the "MD_Metadata" prefix plus the one character after it (length 11 + 1, so
        ' Substring(12)). For example, "MD_Metadata.abc" becomes "abc". The tag is assumed to
        ' continue past that separator.
        If targetTag.StartsWith("MD_Metadata") Then
            targetTag = targetTag.Substring("MD_Metadata".Length + 1)
        End If

        For Each pInitData In _initDatas.Values()
            If pInitData.xmlTag = targetTag Then
                getInitDataKeyIsTagName = pInitData
                Exit Function
            End If
        Next

        Return Nothing

    End Function
    ''' <summary>
    ''' Copies the descriptive fields of the matching row onto the control. Does nothing when the
    ''' control has no number or its number was not loaded.
    ''' </summary>
    Public Sub setValues(ByRef ucControl As ucControlCommon)
        Dim initData As initData
        If ucControl.AddPropControlNo Is Nothing Then
            Exit Sub
        End If
        If _initDatas.ContainsKey(ucControl.AddPropControlNo) Then
            initData = _initDatas.Item(ucControl.AddPropControlNo)
            ucControl.AddPropXMLDescription = initData.description
            ucControl.AddPropXMLTagJapanese = initData.xmlTagJapanese
            ucControl.AddPropXMLTag = initData.xmlTag
            ucControl.AddPropXMLGroupTag = initData.groupTag
            ucControl.AddPropEnabeld = initData.enabeld
        End If
    End Sub
    ''' <summary>
    ''' Looks up the control's row and hands it to the private overload, which picks the code list
    ''' by control type.
    ''' </summary>
    Public Sub setCode(ByRef ucControl As ucControlCommon)
        Dim initData As initData
        If ucControl.AddPropControlNo Is Nothing Then
            Exit Sub
        End If
        If _initDatas.ContainsKey(ucControl.AddPropControlNo) Then
            initData = _initDatas.Item(ucControl.AddPropControlNo)
            setCode(ucControl, initData)
        End If
    End Sub
    Public Sub setInitValue(ByRef ucControl As ucControlCommon)
        Dim initData As initData

        If ucControl.AddPropControlNo Is Nothing Then
            Exit Sub
        End If

        If _initDatas.ContainsKey(ucControl.AddPropControlNo) Then
            initData = _initDatas.Item(ucControl.AddPropControlNo)
            ' Only controls in XML group 0 or 1 take the row's initial value; controls in any
            ' other group keep their current value.
            If ucControl.AddPropXMLGroupNo = 0 Or ucControl.AddPropXMLGroupNo = 1 Then
                ucControl.AddPropInitializeValue = initData.initValue
            End If
        End If
    End Sub
    Public Sub setDependentControl(ByRef ucControl As ucControlCommon)
        Dim initData As initData

        If ucControl.AddPropControlNo Is Nothing Then
            Exit Sub
        End If

        If _initDatas.ContainsKey(ucControl.AddPropControlNo) Then
            initData = _initDatas.Item(ucControl.AddPropControlNo)
            setDependentControl(ucControl, initData)
        End If
    End Sub
    ''' <summary>
    ''' Resolves the dependency source named by parentControlNo and attaches it to the control,
    ''' searching only inside the nearest enclosing container.
    ''' </summary>
    Private Sub setDependentControl(ByRef ucControl As ucControlCommon, ByRef initData As initData)
        Dim pControl As Control
        ' An empty parentControlNo means the control depends on nothing.
        If initData.parentControlNo = "" Then
            Exit Sub
        End If
        Dim parentControl As Control = Nothing

        '依存元のコントロールを見つける
        pControl = ucControl.Parent
        While (pControl IsNot Nothing)
            If TypeOf pControl Is ucCommon Or TypeOf pControl Is ucPanelCommon Then
                parentControl = pControl
                Exit While
            End If
            pControl = pControl.Parent
        End While

        If parentControl IsNot Nothing Then
            setDependentControl(ucControl, parentControl.Controls, initData)
        End If

    End Sub
    ''' <summary>
    ''' Depth-first search of targetControls for a control whose number equals parentControlNo. On a
    ''' match, the parent-value map is attached only when the setting control is a ucComboBox or
    ''' ucDate.
    ''' </summary>
    Private Sub setDependentControl(ByRef settingControl As ucControlCommon, ByRef targetControls As Control.ControlCollection, ByRef initData As initData)
        Dim pControl As Control
        Dim dependParent As DependentParentValue
        For Each pControl In targetControls
            '同じノードに依存元が存在する場合
            If TypeOf pControl Is ucControlCommon AndAlso DirectCast(pControl, ucControlCommon).AddPropControlNo = initData.parentControlNo Then
                dependParent = New DependentParentValue
                dependParent.parentControl = DirectCast(pControl, ucControlCommon)
                ' The parent-value file is read afresh for each match, so values is Nothing when
                ' that file is missing.
                dependParent.values = createParentValueList(initData.parentSelectFileName)
                If TypeOf settingControl Is ucComboBox Then
                    DirectCast(settingControl, ucComboBox).AddPropDependentParentValue = dependParent
                    ' Exit Sub leaves only this level of the recursion; callers higher up continue
                    ' with their remaining controls.
                    Exit Sub
                ElseIf TypeOf settingControl Is ucDate Then
                    DirectCast(settingControl, ucDate).AddPropDependentParentValue = dependParent
                    Exit Sub
                End If
            End If
            ' Recurses into every child collection, including the children of a control that
            ' matched but was not consumed above.
            setDependentControl(settingControl, pControl.Controls(), initData)
        Next

    End Sub

    ''' <summary>
    ''' Only ucCheckedListBox, ucComboBox and ucCity receive a code list; other control types are
    ''' left unchanged.
    ''' </summary>
    Private Sub setCode(ByRef ucControl As ucControlCommon, ByRef data As initData)
        If TypeOf ucControl Is ucCheckedListBox Then
            DirectCast(ucControl, ucCheckedListBox).AddPropCodeList = createCodeList(data.codeFile)
        ElseIf TypeOf ucControl Is ucComboBox Then
            DirectCast(ucControl, ucComboBox).AddPropCodeList = createCodeList(data.codeFile)
        ElseIf TypeOf ucControl Is ucCity Then
            DirectCast(ucControl, ucCity).AddPropCodeList = createCodeList(data.codeFile)
        End If
    End Sub
    Private Function createCodeList(ByVal fileName As String) As IList(Of Code)
        Dim initFile As String
        Dim tmpLine As String()
        Dim textParser As Microsoft.VisualBasic.FileIO.TextFieldParser
        Dim result As IList(Of Code)

        ' Code files live in the CODE subfolder next to the executing assembly. A missing file
        ' yields Nothing rather than an empty list.
        initFile = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location) & "\" & CNST_CODEFILE_FOLDER & "\" & fileName
        If Not System.IO.File.Exists(initFile) Then
            Return Nothing
        End If

        textParser = New Microsoft.VisualBasic.FileIO.TextFieldParser(initFile, System.Text.Encoding.GetEncoding("Shift_JIS"))
        result = New List(Of Code)
        textParser.TextFieldType = Microsoft.VisualBasic.FileIO.FieldType.Delimited
        textParser.SetDelimiters(",")
        While Not textParser.EndOfData
            tmpLine = textParser.ReadFields()
            ' A two-field row such as "01,abc" becomes New Code("01", "abc"), and a one-field row
            ' uses the single-argument constructor. Rows with any other field count are skipped.
            If tmpLine.GetLength(0) = 2 Then
                result.Add(New Code(tmpLine(0), tmpLine(1)))
            ElseIf tmpLine.GetLength(0) = 1 Then
                result.Add(New Code(tmpLine(0)))
            End If

        End While
        textParser.Close()

        Return result

    End Function
    ''' <summary>
    ''' Builds a map from the first field to the second field of each two-field row, ignoring rows
    ''' with other field counts. Dictionary.Add throws ArgumentException if a first field repeats.
    ''' </summary>
    Private Function createParentValueList(ByVal fileName As String) As IDictionary(Of String, String)
        Dim initFile As String
        Dim tmpLine As String()
        Dim textParser As Microsoft.VisualBasic.FileIO.TextFieldParser
        Dim result As IDictionary(Of String, String)

        initFile = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location) & "\" & CNST_CODEFILE_FOLDER & "\" & fileName
        If Not System.IO.File.Exists(initFile) Then
            Return Nothing
        End If

        textParser = New Microsoft.VisualBasic.FileIO.TextFieldParser(initFile, System.Text.Encoding.GetEncoding("Shift_JIS"))
        result = New Dictionary(Of String, String)
        textParser.TextFieldType = Microsoft.VisualBasic.FileIO.FieldType.Delimited
        textParser.SetDelimiters(",")
        While Not textParser.EndOfData
            tmpLine = textParser.ReadFields()
            If tmpLine.GetLength(0) = 2 Then
                result.Add(tmpLine(0), tmpLine(1))
            End If
        End While
        textParser.Close()

        Return result

    End Function
    Private Function initialize(ByVal fileName As String, ByRef xmlDoc As clsXmlDocment) As Boolean
        Dim tmpLine As String()
        Dim textParser As Microsoft.VisualBasic.FileIO.TextFieldParser
        Dim initData As initData

        ' Or evaluates both checks. If either file is missing, the method returns False and
        ' _initDatas stays empty, so every later lookup finds nothing.
        If Not System.IO.File.Exists(fileName) Or
            Not System.IO.File.Exists(xmlDoc.initFileName) Then
            Return False
        End If

        textParser = New Microsoft.VisualBasic.FileIO.TextFieldParser(fileName, System.Text.Encoding.GetEncoding("Shift_JIS"))

        textParser.TextFieldType = Microsoft.VisualBasic.FileIO.FieldType.Delimited
        textParser.SetDelimiters(",")
        While Not textParser.EndOfData
            tmpLine = textParser.ReadFields()
            ' Every row goes to the initData constructor, whatever its field count; the key and
            ' the field meanings come from initData.
            initData = New initData(tmpLine, xmlDoc)
            If Not _initDatas.ContainsKey(initData.no) Then
                _initDatas.Add(initData.no, initData)
            End If
        End While
        textParser.Close()
        ' Returns True even when the file had no rows.
        Return True

    End Function
End Class
