' Converts between an XML metadata document and a three-column CSV file (tag path, Japanese label,
' value) in Shift_JIS. Export walks everything under the MD_Metadata element recursively and
' appends one row per leaf element. Where the initializer names a group tag for a leaf, the path
' carries that group's position in brackets. Import parses the CSV into csvData rows, numbers
' repeated paths in file order, calls loadNew, and writes each value into the matching node,
' cloning a sibling when no numbered node exists. isJMP20CSV runs the same parser and checks that
' every row's bracket-free path is known to the initializer.
Imports System.IO

Public Class clsCSVXML

    ''' <summary>
    ''' Supplies the initData (Japanese label, group tag) looked up by path during export and by
    ''' isJMP20CSV.
    ''' </summary>
    Private _initializer As clsInitializer

    Public Sub New(initializer As clsInitializer)
        _initializer = initializer
    End Sub

#Region "データ定義"
    ''' <summary>
    ''' Holds the parsed rows in file order.
    ''' </summary>
    Private Class csvDatas

        Private _list As IList(Of csvData)

        Public Sub New()
            _list = New List(Of csvData)
        End Sub

        Public Property dataList As IList(Of csvData)
            Get
                Return _list
            End Get
            Set(value As IList(Of csvData))
                _list = value
            End Set
        End Property

        ''' <summary>
        ''' Compares the raw path including brackets, so "a[1]/b" and "a[2]/b" are counted
        ''' separately.
        ''' </summary>
        Public Function FindTagData(xmlTag As String) As IList(Of csvData)
            Dim results As IList(Of csvData) = New List(Of csvData)
            For Each tagData In _list
                If tagData.OriginXMLTag = xmlTag Then
                    results.Add(tagData)
                End If
            Next
            Return results
        End Function

    End Class

    Private Class csvData

        Private _XMLTag As String
        Private _originXMLTag As String
        Private _Value As String
        Private _GroupNO As Integer = 0
        ''' <summary>
        ''' 1-based occurrence number of this raw path among the rows read so far. getCsvDatas sets
        ''' it after construction, and import uses it as an XPath position.
        ''' </summary>
        Private _sameTagNo As Integer

        Public Property sameTagNo As Integer
            Get
                Return _sameTagNo
            End Get
            Set(value As Integer)
                _sameTagNo = value
            End Set
        End Property

        Public Property OriginXMLTag As String
            Get
                Return _originXMLTag
            End Get
            Set(value As String)
                _originXMLTag = value
            End Set
        End Property

        Public Property GroupNo As Integer
            Get
                Return _GroupNO
            End Get
            Set(ByVal value As Integer)
                _GroupNO = value
            End Set
        End Property

        Public Property XMLTag() As String
            Get
                Return _XMLTag
            End Get
            Set(ByVal value As String)
                _XMLTag = value
            End Set
        End Property

        Public Property Value() As String
            Get
                Return _Value
            End Get
            Set(ByVal value As String)
                _Value = value
            End Set
        End Property

        ''' <summary>
        ''' Column 0 is the path and column 2 the value. Column 1, the label written by export, is
        ''' ignored. With fewer than three fields, Value stays Nothing.
        ''' </summary>
        Public Sub New(valueLine As String())

            For index As Integer = 0 To valueLine.GetUpperBound(0)
                Select Case (index)
                    Case 0
                        _XMLTag = getTrueTag(valueLine(index))
                        _GroupNO = getGroupNo(valueLine(index))
                        _originXMLTag = valueLine(index)
                    Case 2
                        _Value = valueLine(index)
                End Select
            Next
        End Sub

        ''' <summary>
        ''' Each pass cuts from the first "[" through the first "]", so "a[2]/b[1]/c" becomes
        ''' "a/b/c".
        ''' </summary>
        Private Function getTrueTag(xmlTag As String) As String

            If xmlTag.IndexOf("["c) = -1 Then
                Return xmlTag
            End If

            Dim tagWithoutGroup As String = xmlTag
            While (tagWithoutGroup.IndexOf("["c) <> -1)
                tagWithoutGroup = tagWithoutGroup.Substring(0, tagWithoutGroup.IndexOf("["c)) + tagWithoutGroup.Substring(tagWithoutGroup.IndexOf("]"c) + 1)
            End While

            Return tagWithoutGroup

        End Function

        ''' <summary>
        ''' Reads only the first bracket: "a[2]/b[5]" gives 2. No bracket or non-integer text gives
        ''' 0.
        ''' </summary>
        Private Function getGroupNo(xmlTag As String) As Integer
            If xmlTag.IndexOf("["c) = -1 Then
                Return 0
            End If
            Dim numberString As String = xmlTag.Substring(xmlTag.IndexOf("["c) + 1, xmlTag.IndexOf("]"c) - (xmlTag.IndexOf("["c) + 1))
            Dim resultNo As Integer
            If Integer.TryParse(numberString, resultNo) Then
                Return resultNo
            End If

            Return 0
        End Function

    End Class


#End Region


#Region "Output"
    ''' <summary>
    ''' The old file is deleted because outputNode only appends, one row per call.
    ''' </summary>
    Public Sub export(ByRef xmlDoc As clsXmlDocment, outputFileName As String, addYoyakuText As String)
        Try

            If File.Exists(outputFileName) Then
                File.Delete(outputFileName)
            End If

            ' If no MD_Metadata element is found, nothing is written, so the deleted file is not
            ' recreated.
            Dim currentXMLnode As Xml.XmlNode = xmlDoc.ChangeNow(xmlDoc.xmlDoc).SelectSingleNode(xmlDoc.getTagWithPrefix("MD_Metadata"), xmlDoc.namespaceManager)
            If currentXMLnode IsNot Nothing Then
                outputNode(currentXMLnode.ChildNodes, "MD_Metadata", outputFileName, _initializer, xmlDoc, addYoyakuText)
            End If

        Catch ex As Exception
            ' The caller reports the failure; the file may hold part of the rows.
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' The initializer is looked up with the plain path, and the group-indexed path is built only
    ''' for the row text.
    ''' </summary>
    Private Sub outputNode(ByRef pNodes As Xml.XmlNodeList, tag As String, outputFileName As String, ByRef initializer As clsInitializer, ByRef xmlDoc As clsXmlDocment, addYoyakuText As String)
        Dim newTag As String = tag
        For Each pNode As Xml.XmlNode In pNodes
            ' A node is a leaf if it is an element without children, or its only child is text.
            ' Leaves become rows and other nodes are descended into.
            If (TypeOf (pNode) Is Xml.XmlElement AndAlso pNode.ChildNodes.Count = 0) Or
                       (pNode.ChildNodes.Count = 1 AndAlso TypeOf (pNode.ChildNodes(0)) Is Xml.XmlText) Then
                Dim thisdata As initData = initializer.getInitDataKeyIsTagName(tag & "/" & pNode.Name)
                If thisdata.groupTag <> "" Then

                    Dim groupNo As Integer = getGroupNo(pNode, "MD_Metadata/" + thisdata.groupTag, xmlDoc)

                    ' Example: tag "MD_Metadata/X/Y" with group tag "X", where the ancestor is the
                    ' second match, becomes "MD_Metadata/X[2]/Y". Replace rewrites every
                    ' occurrence of the group tag text in the path.
                    newTag = tag.Replace(thisdata.groupTag, thisdata.groupTag & "[" & groupNo & "]")

                End If

                If newTag & "/" & pNode.Name = "MD_Metadata/identificationInfo/MD_DataIdentification/abstract" Then
                    ' Code page 932 is Shift_JIS, the encoding getCsvDatas reads with. The
                    ' abstract row also gets addYoyakuText appended. The value is quoted, with a
                    ' quote inside it doubled.
                    File.AppendAllText(outputFileName, newTag & "/" & pNode.Name & "," & thisdata.xmlTagJapanese & ",""" & (pNode.InnerText & addYoyakuText).Replace("""", """""") & """" & System.Environment.NewLine, System.Text.Encoding.GetEncoding(932))
                Else
                    File.AppendAllText(outputFileName, newTag & "/" & pNode.Name & "," & thisdata.xmlTagJapanese & ",""" & pNode.InnerText.Replace("""", """""") & """" & System.Environment.NewLine, System.Text.Encoding.GetEncoding(932))
                End If

            Else
                ' Recursion passes the unindexed tag, so brackets appear only in the written rows.
                outputNode(pNode.ChildNodes, tag & "/" & pNode.Name, outputFileName, initializer, xmlDoc, addYoyakuText)
            End If

        Next
    End Sub

    ''' <summary>
    ''' Climbs from the node to the nearest ancestor whose getXpath result equals groupTag. It then
    ''' returns that ancestor's 1-based position among all nodes selected by groupTag in document
    ''' order, or 0 when no ancestor matches.
    ''' </summary>
    Private Function getGroupNo(ByRef currentNode As Xml.XmlNode, groupTag As String, ByRef xmldoc As clsXmlDocment) As Integer

        Dim currentParentNode As Xml.XmlNode = currentNode.ParentNode
        Dim doc As Xml.XmlDocument = currentNode.OwnerDocument
        Dim pgnode As Xml.XmlNode = Nothing
        While currentParentNode IsNot Nothing
            If groupTag = xmldoc.getXpath(currentParentNode) Then
                pgnode = currentParentNode
                Exit While
            End If
            currentParentNode = currentParentNode.ParentNode
        End While

        Dim same As Xml.XmlNodeList = doc.SelectNodes(xmldoc.getTagWithPrefix(groupTag), xmldoc.namespaceManager)
        For index As Integer = 0 To same.Count - 1
            If same.Item(index) Is pgnode Then
                Return index + 1
            End If
        Next

        Return 0

    End Function

#End Region

#Region "Input"
    ''' <summary>
    ''' Rows are applied only after loadNew, in file order. Each value goes to the first of three
    ''' candidate nodes that resolves.
    ''' </summary>
    Public Sub import(ByRef xmlDoc As clsXmlDocment, inputFileName As String)

        Dim csvDatasIns As csvDatas = getCsvDatas(inputFileName)
        xmlDoc.loadNew()

        For Each aCsvData As csvData In csvDatasIns.dataList

            ' First try puts the position on the leaf. For example, the third row with path "a/b"
            ' looks up "a/b[3]".
            Dim xpathTage = xmlDoc.getTagWithPrefix(aCsvData.OriginXMLTag) & "[" & aCsvData.sameTagNo & "]"
            Dim node As Xml.XmlNode = xmlDoc.xmlDoc.SelectSingleNode(xpathTage, xmlDoc.namespaceManager)

            If node Is Nothing Then
                Dim lastIndex As Integer = aCsvData.OriginXMLTag.LastIndexOf("/"c)
                ' Second try moves the position to the parent, so the example becomes "a[3]/b".
                xpathTage = aCsvData.OriginXMLTag.Substring(0, lastIndex) & "[" & aCsvData.sameTagNo & "]" & aCsvData.OriginXMLTag.Substring(lastIndex)
                xpathTage = xmlDoc.getTagWithPrefix(xpathTage)
                node = xmlDoc.xmlDoc.SelectSingleNode(xpathTage, xmlDoc.namespaceManager)
            End If

            If node Is Nothing Then
                xpathTage = xmlDoc.getTagWithPrefix(aCsvData.OriginXMLTag)
                Dim nodes As Xml.XmlNodeList = xmlDoc.xmlDoc.SelectNodes(xpathTage, xmlDoc.namespaceManager)
                ' Last resort copies the last node matching the unnumbered path, with its
                ' descendants. The copy is inserted right after it and receives this row's value.
                node = nodes(nodes.Count - 1).ParentNode.InsertAfter(nodes(nodes.Count - 1).Clone(), nodes(nodes.Count - 1))
            End If


            ' Setting InnerText replaces all of the node's children with a single text node.
            node.InnerText = aCsvData.Value

        Next


    End Sub

#End Region

    ''' <summary>
    ''' Returns True only if the file parses into at least one row and every row's bracket-stripped
    ''' path has initData.
    ''' </summary>
    Public Function isJMP20CSV(inputFileName As String) As Boolean

        Dim aCsvDatas As csvDatas = getCsvDatas(inputFileName)

        If aCsvDatas Is Nothing OrElse aCsvDatas.dataList.Count = 0 Then
            Return False
        End If

        For Each tagData In aCsvDatas.dataList

            Dim tagInitData As initData = _initializer.getInitDataKeyIsTagName(tagData.XMLTag)
            If tagInitData Is Nothing Then
                Return False
            End If

        Next

        Return True

    End Function

    Private Function getCsvDatas(fileName As String) As csvDatas

        Dim results As New csvDatas

        Try
            If File.Exists(fileName) = False Then
                ' Nothing is returned for a missing file and for one that cannot be read whole.
                Return Nothing
            End If

            Dim parser As FileIO.TextFieldParser
            ' TextFieldParser strips the quotes that export puts around values and turns doubled
            ' quotes back into single ones.
            parser = New FileIO.TextFieldParser(fileName, System.Text.Encoding.GetEncoding("Shift_JIS"))


            parser.TextFieldType = FileIO.FieldType.Delimited
            parser.SetDelimiters(",")

            Dim currentRow As String()

            While (parser.EndOfData = False)
                currentRow = parser.ReadFields()
                ' Matches the exact unbracketed path only. Every occurrence of CNST_TENKYO_ADDTEXT
                ' is removed from that row's value before it is stored.
                If currentRow(0) = "MD_Metadata/identificationInfo/MD_DataIdentification/abstract" Then
                    If currentRow(2).Contains(CNST_TENKYO_ADDTEXT) = True Then
                        currentRow(2) = currentRow(2).Replace(CNST_TENKYO_ADDTEXT, "")
                    End If
                End If

                Dim tempCsvData As New csvData(currentRow)
                ' Example: rows with paths "p", "q", "p" get numbers 1, 1 and 2.
                tempCsvData.sameTagNo = results.FindTagData(tempCsvData.OriginXMLTag).Count + 1
                results.dataList.Add(tempCsvData)
            End While
            parser.Close()

        Catch ex As Exception
            Return Nothing
        End Try

        Return results

    End Function

End Class
