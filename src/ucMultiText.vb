''' <summary>
''' Edits a list of text values in a grid, one row per value, and keeps them in step with repeated
''' elements of an XML document. setXMLNode climbs AddPropRepeatLevel ancestors from the bound
''' element to find the element that repeats. It pads the document with blank copies of that element
''' up to the row count, then loads their non-empty texts into the rows. Typing in a cell updates
''' _RowDatas, a map from row index to text, and setNodes writes each entry to the element at the
''' same position in _currentNodes. The row count must be set before binding, since padding and the
''' pairing of rows to elements both depend on it.
''' </summary>
Public Class ucMultiText
    Inherits ucControlCommon

    ''' <summary>
    ''' Requested row count, kept apart from the grid's own count; setXMLNode pads the document to
    ''' this many elements.
    ''' </summary>
    Private _rowCount As Integer = 1
    ''' <summary>
    ''' Editing box of the cell being edited, captured so DataGridTextChanged can read its text.
    ''' </summary>
    Private _DataGridText As TextBox

#Region "プロパティ"


    ''' <summary>
    ''' Text of each row keyed by zero-based row index; setNodes and getValue read it, so it must
    ''' hold keys 0 to Count-1 without gaps.
    ''' </summary>
    Private _RowDatas As IDictionary(Of Integer, String) = New Dictionary(Of Integer, String)

    Private _repeatLevel As Integer


    ''' <summary>
    ''' 繰り返しレベル。0で指定されたタブを繰り返す。1でその親を繰り返す。以降数字が増える毎に繰り返す親が祖先になる。
    ''' </summary>
    <System.ComponentModel.Description("繰り返しレベル。0で指定されたタブを繰り返す。1でその親を繰り返す。以降数字が増える毎に繰り返す親が祖先になる。")> _
     <System.ComponentModel.Browsable(True), System.ComponentModel.DefaultValue(0)> _
    Public Property AddPropRepeatLevel() As Integer
        Get
            Return _repeatLevel
        End Get
        Set(ByVal newValue As Integer)
            _repeatLevel = newValue
        End Set
    End Property

    <System.ComponentModel.Description("行数の設定")> _
    <System.ComponentModel.DefaultValue(1), System.ComponentModel.Browsable(True)> _
    Public Property AddPropRowCount() As Integer
        Get
            ' Returns the grid's actual row count, which can differ from _rowCount when the grid
            ' got its rows another way, such as the single row added on load.
            Return Me.DataGridView1.Rows.Count
        End Get
        Set(ByVal newValue As Integer)
            _rowCount = newValue
            ' Rebuilding the rows also resets every row's text to empty, so values set earlier are
            ' lost; callers refill them afterwards, as initializeValue does.
            Me._RowDatas.Clear()
            Me.DataGridView1.Rows.Clear()
            Me.DataGridView1.Rows.Add(newValue)
            For i As Integer = 0 To Me.DataGridView1.Rows.Count - 1
                ' Column 0 shows a 1-based row number and is made read-only below; column 1 holds
                ' the text.
                Me.DataGridView1.Rows(i).Cells(0).Value = i + 1
                Me._RowDatas.Add(i, "")
            Next
            Me.DataGridView1.Columns(0).ReadOnly = True
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Property RowDatas() As IDictionary(Of Integer, String)
        Get
            Return _RowDatas
        End Get
        Set(ByVal newValue As IDictionary(Of Integer, String))
            _RowDatas = newValue
        End Set
    End Property

    Public Overrides Property AddPropEnabeld() As Boolean
        Get
            Return MyBase.AddPropEnabeld
        End Get
        Set(ByVal newValue As Boolean)
            MyBase.AddPropEnabeld = newValue
            DataGridView1.Enabled = MyBase.AddPropEnabeld
        End Set
    End Property

    ''' <summary>
    ''' Copies _RowDatas into column 1, so it expects no more entries than grid rows.
    ''' </summary>
    Public Sub setRowDatasToDataGridView()
        For i As Integer = 0 To Me._RowDatas.Count - 1
            Me.DataGridView1.Rows(i).Cells(1).Value = Me._RowDatas(i)
        Next
    End Sub

#End Region

#Region "パブリックメソッド"

    ''' <summary>
    ''' Rebinds to the document: empties every row, then refills rows from the elements that repeat
    ''' the bound one.
    ''' </summary>
    Public Overrides Sub setXMLNode(ByRef xmlDoc As clsXmlDocment)
        MyBase.setXMLNode(xmlDoc)

        Dim count As Integer = 0

        Dim beforeXPath As String

        For i As Integer = 0 To Me.DataGridView1.RowCount - 1
            DataGridView1.Rows(i).Cells(1).Value = ""
        Next

        Me._RowDatas.Clear()
        For i As Integer = 0 To Me.DataGridView1.Rows.Count - 1
            Me.DataGridView1.Rows(i).Cells(0).Value = i + 1
            Me._RowDatas.Add(i, "")
        Next

        ' Needs at least one row, which the Load handler guarantees.
        Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(0).Cells(0)

        If Me.currentNode Is Nothing Then
            MyBase.AddPropInput = False
            Exit Sub
        End If

        Dim parentNode As Xml.XmlNode = Me.currentNode

        beforeXPath = ""

        ' Walks up one level per repeat step and collects the element names passed into a path
        ' relative to the repeated ancestor. With level 2, starting from c inside b inside a, the
        ' path becomes "b/c" and a is the element that repeats.
        For i As Integer = 1 To Me._repeatLevel
            beforeXPath = "/" & parentNode.Name & beforeXPath
            parentNode = parentNode.ParentNode
        Next
        If beforeXPath <> "" Then
            beforeXPath = beforeXPath.Substring(1)
        End If
        _currentNodes.Clear()


        ' Selects every element matching the repeated ancestor's path; these form the rows in
        ' document order.
        Dim tag As String = xmlDoc.getTagWithPrefix(xmlDoc.getXPathWithPosition(parentNode, xmlDoc.xmlDoc))
        Dim nodes As Xml.XmlNodeList = xmlDoc.xmlDoc.SelectNodes(tag, xmlDoc.namespaceManager)

        ' Blank copies of the last matching element are inserted right after it until there are
        ' _rowCount of them. Only the value element, or the whole element at level 0, is emptied,
        ' so its other children are copied as they are.
        If nodes.Count < _rowCount Then
            Dim insertPoint As Xml.XmlNode = nodes(nodes.Count - 1)
            Dim newNode As Xml.XmlNode = insertPoint.CloneNode(True)

            If beforeXPath = "" Then
                newNode.InnerText = ""
            Else
                Dim valueNode As Xml.XmlNode = newNode.SelectSingleNode(xmlDoc.getTagWithPrefix(beforeXPath), xmlDoc.namespaceManager)
                valueNode.InnerText = ""
            End If
            For i As Integer = nodes.Count To _rowCount - 1

                parentNode.ParentNode.InsertAfter(newNode.Clone, insertPoint)
            Next

        End If

        ' Selected again so that the list includes the inserted copies.
        nodes = xmlDoc.xmlDoc.SelectNodes(tag, xmlDoc.namespaceManager)


        For Each node As Xml.XmlNode In nodes
            ' At level 0 the repeated element itself holds the text; otherwise its descendant at
            ' the relative path does.
            If beforeXPath = "" Then
                _currentNodes.Add(node)
            Else
                Dim valueNode As Xml.XmlNode = node.SelectSingleNode(xmlDoc.getTagWithPrefix(beforeXPath), xmlDoc.namespaceManager)
                _currentNodes.Add(valueNode)
            End If

        Next

        count = 0
        Dim str As String
        ' Non-empty texts are packed into the top rows in order and empty elements are skipped, so
        ' elements holding "x", "", "y" fill rows 1 and 2 with x and y. The loop stops once every
        ' grid row is filled.
        For Each node As Xml.XmlNode In _currentNodes

            If node.InnerText <> "" Then
                str = node.InnerText
                DataGridView1.Rows(count).Cells(1).Value = str
                MyBase.AddPropInput = True
                Me._RowDatas(count) = str
                count += 1
                If count >= Me.DataGridView1.Rows.Count Then
                    Exit For
                End If
            End If
        Next


        ' The input flag is worked out again from all rows, so it ends false when every text is
        ' empty.
        str = ""
        For i As Integer = 0 To Me._RowDatas.Count - 1
            If str = "" AndAlso Me._RowDatas(i) <> "" Then
                str = Me._RowDatas(i)
            End If
        Next

        If str <> "" Then
            MyBase.AddPropInput = True
        Else
            MyBase.AddPropInput = False
        End If

    End Sub

    Public Overrides Sub initializeValue()
        If MyBase.AddPropInitializeValue <> "" Then
            If Me.currentNode Is Nothing Then Exit Sub

            ' A value of "a,b,c" gives three rows holding a, b and c; values are split on every
            ' comma with no escaping.
            Dim values() As String = MyBase.AddPropInitializeValue.Split(","c)
            AddPropRowCount = values.GetUpperBound(0) + 1
            ' Binding again pads the document to the new row count. The rows are then cleared
            ' again so they can be filled with the given values.
            Me.setXMLNode(MyBase.AddPropXMLDoc)
            _RowDatas.Clear()
            For i As Integer = 0 To values.GetUpperBound(0)
                _RowDatas.Add(i, values(i))
            Next
            setRowDatasToDataGridView()
            ' Writes the given values into the bound elements and sets the input flag.
            setNodes()
        End If
    End Sub

    ''' <summary>
    ''' Joins the row texts with commas in the dictionary's enumeration order, so rows "a", "", "b"
    ''' give "a,,b"; with no rows the result is an empty string.
    ''' </summary>
    Public Overrides Function getValue() As String
        Dim str As String = ""
        For Each val As String In _RowDatas.Values
            str &= val & ","
        Next
        If str <> "" Then
            Return str.Substring(0, str.Length - 1)
        Else
            Return ""
        End If

    End Function

    Public Overrides Sub CopyValue(ByRef originControl As ucControlCommon)

    End Sub
#End Region

#Region "イベント"

    Private Sub ucMultiText_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Guarantees the row that setXMLNode selects as the current cell.
        If DataGridView1.Rows.Count = 0 Then
            DataGridView1.Rows.Add(1)
        End If
    End Sub

    Private Sub ucMultiText_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Keeps the row-number column at a fixed 50 pixels whenever the control is resized.
        DataGridView1.Columns(0).Width = 50

    End Sub

    Private Sub DataGridView1_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing

        Me._DataGridText = CType(e.Control, TextBox)
        ' The grid reuses one editing box, so the handler is taken off before it is added.
        RemoveHandler Me._DataGridText.TextChanged, AddressOf DataGridTextChanged
        AddHandler Me._DataGridText.TextChanged, New EventHandler(AddressOf DataGridTextChanged)
    End Sub

    Private Sub DataGridView1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Enter
        ' The recordClass calls bracket each editing session, setStartValue on entering the grid
        ' and setEndValue on leaving it.
        RaiseMessage()
        If Me.recordClass IsNot Nothing Then
            Me.recordClass.setStartValue(Me)
        End If

    End Sub

    Private Sub DataGridView1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Leave
        If Me.recordClass IsNot Nothing Then
            Me.recordClass.setEndValue(Me)
        End If

    End Sub

    Private Sub DataGridTextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        ' The row index comes from the editing control, so the text is stored under the row being
        ' edited, and each change is written to the document at once.
        Me._RowDatas(DirectCast(sender, DataGridViewTextBoxEditingControl).EditingControlRowIndex) = Me._DataGridText.Text
        Me.setNodes()
    End Sub

    Private Sub setNodes()
        ' Creates the element only when a tag is configured; without one the control stays unbound
        ' and nothing is written.
        If Me.currentNode Is Nothing AndAlso Me.AddPropXMLTag <> "" Then
            Me.createXMLNode()
        End If
        If Me.currentNode Is Nothing Then Exit Sub

        Dim str As String = ""

        ' Pairs row i with the i-th collected element, so _currentNodes must hold at least as many
        ' entries as _RowDatas.
        For i As Integer = 0 To Me._RowDatas.Count - 1
            Me._currentNodes(i).InnerText = Me._RowDatas(i)
            If str = "" AndAlso Me._RowDatas(i) <> "" Then
                str = Me._RowDatas(i)
            End If
        Next

        If str <> "" Then
            MyBase.AddPropInput = True
        Else
            MyBase.AddPropInput = False
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Elements that hold each row's text, in document order; setXMLNode fills this list and
    ''' setNodes writes to it.
    ''' </summary>
    Private _currentNodes As IList(Of Xml.XmlNode) = New List(Of Xml.XmlNode)
End Class
