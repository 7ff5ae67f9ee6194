' Shows a code list as check boxes and keeps the bound XML in step with the ticks. Every ticked
' item becomes one sibling element, named like the bound node, whose text is the item's code.
' setXMLNode reads those siblings to set the ticks, and it records the parent, the sibling before
' them and the first differently named sibling after them. initializeValue and the ItemCheck
' handler then delete all same-named elements and rebuild them at that spot. Codes travel as the
' text before the first colon of each item, as built by setCode and read back by getCodeValue.
Imports System.Xml
Imports System.Collections.Generic
Public Class ucCheckedListBox
    Inherits ucControlCommon
    ''' <summary>
    ''' Set while setXMLNode changes ticks itself, so the ItemCheck handler returns at once: it
    ''' neither rebuilds the XML nor keeps fixed items ticked during the reset.
    ''' </summary>
    Private _isClear As Boolean = False
    ''' <summary>
    ''' Copy of the bound element whose Name identifies the repeated sibling elements.
    ''' </summary>
    Dim _cloneNode As XmlNode
    Dim _parentNode As XmlNode
    Dim _previousNode As XmlNode
    Dim _nextNode As XmlNode
    Dim _codeList As IList(Of Code)
    ''' <summary>
    ''' A ticked item whose code is listed here cannot be unticked by the user (see
    ''' clbList_ItemCheck). Only items shown as code:value are checked against it.
    ''' </summary>
    Private _fixValueList As IList(Of String) = New List(Of String)
    <System.ComponentModel.BrowsableAttribute(False)> _
    Public Property AddPropFixValueList() As IList(Of String)
        Set(ByVal value As IList(Of String))
            _fixValueList = value
        End Set
        Get
            Return _fixValueList
        End Get
    End Property
    <System.ComponentModel.BrowsableAttribute(False)> _
    Public Property AddPropCodeList() As IList(Of Code)
        Set(ByVal value As IList(Of Code))
            _codeList = value
            ' Replacing the list clears every item, so all ticks are lost until setXMLNode reads
            ' the XML again. Setting Nothing leaves the current items in place.
            setCode()
        End Set
        Get
            Return _codeList
        End Get
    End Property
    Public Overrides Property AddPropEnabeld() As Boolean
        Set(ByVal value As Boolean)
            MyBase.AddPropEnabeld = value
            clbList.Enabled = MyBase.AddPropEnabeld
        End Set
        Get
            Return MyBase.AddPropEnabeld
        End Get
    End Property
    Public Overrides Sub setXMLNode(ByRef xmlDoc As clsXmlDocment)
        MyBase.setXMLNode(xmlDoc)

        '強制的に解除
        _isClear = True
        ' SetItemChecked raises ItemCheck, and _isClear makes that handler return, so clearing the
        ' ticks leaves the XML untouched.
        For i As Integer = 0 To clbList.Items.Count - 1 Step 1
            clbList.SetItemChecked(i, False)
        Next
        _cloneNode = Nothing
        _parentNode = Nothing
        _previousNode = Nothing
        _nextNode = Nothing
        ' With no bound node there is nothing to read, so the list stays unticked and reports no
        ' input.
        If Me.currentNode Is Nothing Then
            _isClear = False
            MyBase.AddPropInput = False
            Return
        End If
        _cloneNode = Me.currentNode.Clone
        _parentNode = Me.currentNode.ParentNode
        ' The siblings around the bound node are the anchor where rebuilt elements are inserted.
        ' The next one is the first sibling with another name, as same-named ones are removed.
        _previousNode = Me.currentNode.PreviousSibling
        _nextNode = Me.currentNode.NextSibling
        While _nextNode IsNot Nothing AndAlso _nextNode.Name = _cloneNode.Name
            _nextNode = _nextNode.NextSibling
        End While
        MyBase.AddPropInput = False
        Dim thisTempText As String
        ' Each non-empty sibling with the same name ticks the items whose code equals that
        ' element's text.
        For Each chilldItem As XmlNode In _parentNode.ChildNodes
            ' Empty elements are skipped, so a lone blank element ticks nothing and AddPropInput
            ' stays False. Example: siblings with texts A and C tick the items A:Alpha and
            ' C:Gamma.
            If chilldItem.Name = _cloneNode.Name AndAlso chilldItem.InnerText <> "" Then
                thisTempText = chilldItem.InnerText
                For i As Integer = 0 To clbList.Items.Count - 1 Step 1
                    If getCodeValue(clbList.Items(i).ToString) = thisTempText Then
                        clbList.SetItemChecked(i, True)
                        MyBase.AddPropInput = True
                    End If
                Next
            End If
        Next
        ' Cleared only now, because the ticking above must not trigger a rebuild.
        _isClear = False
    End Sub
    ''' <summary>
    ''' Relies on _parentNode and _previousNode from an earlier setXMLNode call that found a bound
    ''' node.
    ''' </summary>
    Public Overrides Sub initializeValue()
        If MyBase.AddPropInitializeValue = "" Then Return
        If currentNode Is Nothing Then Return
        Dim strArray() As String = MyBase.AddPropInitializeValue.Split(" "c)
        Dim initializeDictionary As New Dictionary(Of String, String)
        For Each initializeValue As String In strArray
            ' Dictionary.Add throws on a repeated key, so the same word twice in the
            ' space-separated initial value raises an exception.
            initializeDictionary.Add(initializeValue, initializeValue)
        Next
        Dim index As Integer
        For i As Integer = 0 To clbList.Items.Count - 1
            index = clbList.Items(i).ToString.IndexOf(":"c)
            ' An item of the form code:value matches on its code. Otherwise, or if the code is not
            ' listed, the whole item text must match. Example: initial value "A C" ticks A:Alpha
            ' and C:Gamma.
            If index <> -1 AndAlso initializeDictionary.ContainsKey(clbList.Items(i).ToString.Substring(0, index)) Then
                clbList.SetItemChecked(i, True)
                clbList.SelectedIndex = i
            ElseIf initializeDictionary.ContainsKey(clbList.Items(i).ToString) Then
                clbList.SetItemChecked(i, True)
                clbList.SelectedIndex = i
            End If
        Next
        '初期値セットのためにXMLの作り直し
        Dim cloneNode As XmlNode = currentNode.Clone
        Dim targetNodeList As XmlNodeList = _parentNode.SelectNodes(MyBase.AddPropXMLDoc.getTagWithPrefix(cloneNode.Name), MyBase.AddPropXMLDoc.namespaceManager)
        ' Removes all same-named elements under the parent, including any added by ItemCheck,
        ' which SetItemChecked raised while the ticks above were set.
        For Each deleteNode As XmlNode In targetNodeList
            _parentNode.RemoveChild(deleteNode)
        Next
        Dim changeNode As XmlNode = Nothing
        ' Each element goes after the one inserted before it, so they keep list order.
        Dim anchorNode As XmlNode = _previousNode
        MyBase.AddPropInput = False
        For i As Integer = 0 To clbList.Items.Count - 1
            If clbList.GetItemChecked(i) Then
                changeNode = cloneNode.Clone
                changeNode.InnerText = getCodeValue(clbList.Items(i).ToString)
                ' With no earlier sibling, elements go before the recorded next sibling, or at the
                ' end of the parent when there is none.
                If anchorNode IsNot Nothing Then
                    _parentNode.InsertAfter(changeNode, anchorNode)
                ElseIf _nextNode IsNot Nothing Then
                    _parentNode.InsertBefore(changeNode, _nextNode)
                Else
                    _parentNode.AppendChild(changeNode)
                End If
                anchorNode = changeNode
                MyBase.AddPropInput = True
            End If
        Next
        MyBase.AddPropInput = True
    End Sub
    ''' <summary>
    ''' Joins the codes of the ticked items with commas in list order. Example: A:Alpha and C:Gamma
    ''' ticked gives "A,C"; nothing ticked gives an empty string.
    ''' </summary>
    Public Overrides Function getValue() As String
        Dim targetVAlue As String = ""
        For i As Integer = 0 To clbList.Items.Count - 1
            If clbList.GetItemChecked(i) Then
                targetVAlue &= getCodeValue(clbList.Items(i).ToString) & ","
            End If
        Next
        If targetVAlue = "" Then Return ""
        ' Drops the trailing comma left by the loop.
        Return targetVAlue.Substring(0, targetVAlue.Length - 1)
    End Function
    Public Overrides Sub CopyValue(ByRef originControl As ucControlCommon)
    End Sub

    ''' <summary>
    ''' Items with an empty code show only the value, so getCodeValue returns their whole text as
    ''' the code.
    ''' </summary>
    Private Sub setCode()
        If _codeList IsNot Nothing Then
            clbList.Items.Clear()
            For Each codeItem As Code In _codeList
                If codeItem.code = "" Then
                    clbList.Items.Add(codeItem.value, False)
                Else
                    clbList.Items.Add(codeItem.code & ":" & codeItem.value, False)
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Example: "A:Alpha" gives "A"; text without a colon is returned whole.
    ''' </summary>
    Private Function getCodeValue(ByVal targetValue As String) As String
        Dim index As Integer = targetValue.IndexOf(":"c)
        If index = -1 Then Return targetValue
        Return targetValue.Substring(0, index)
    End Function

    ''' <summary>
    ''' Enter and Leave report this control to recordClass, when one is set, at the start and end of
    ''' an edit.
    ''' </summary>
    Private Sub clbList_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clbList.Enter
        RaiseMessage()
        If Me.recordClass IsNot Nothing Then Me.recordClass.setStartValue(Me)
    End Sub

    ''' <summary>
    ''' ItemCheck fires before the tick changes, so GetItemChecked still gives the old state of
    ''' e.Index. The rebuild below therefore uses e.NewValue for that item and the current state for
    ''' all others.
    ''' </summary>
    Private Sub clbList_ItemCheck(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles clbList.ItemCheck
        If _isClear = True Then Return
        If CType(sender, CheckedListBox).Items.Item(e.Index).ToString.IndexOf(":"c) <> -1 Then
            If _fixValueList.Contains(CType(sender, CheckedListBox).Items.Item(e.Index).ToString.Substring(0, CType(sender, CheckedListBox).Items.Item(e.Index).ToString.IndexOf(":"c))) = True Then
                ' A ticked fixed item is forced back to Checked, and the XML is left as it is.
                If e.CurrentValue = CheckState.Checked AndAlso e.NewValue = CheckState.Unchecked Then
                    e.NewValue = CheckState.Checked
                    Return
                End If
            End If
        End If

        ' Without a bound node one is created first. If that fails, the tick changes only the
        ' list.
        If Me.currentNode Is Nothing Then Me.createXMLNode()
        If Me.currentNode Is Nothing Then Return
        If _cloneNode Is Nothing Then _cloneNode = Me.currentNode.Clone
        If _parentNode Is Nothing Then _parentNode = Me.currentNode.ParentNode
        If _previousNode Is Nothing Then _previousNode = Me.currentNode.PreviousSibling
        Dim cloneNode As XmlNode = Me.currentNode.Clone
        Dim targetNodeList As XmlNodeList = _parentNode.SelectNodes(MyBase.AddPropXMLDoc.getTagWithPrefix(cloneNode.Name), MyBase.AddPropXMLDoc.namespaceManager)
        For Each deleteNode As XmlNode In targetNodeList
            _parentNode.RemoveChild(deleteNode)
        Next
        Dim changeNode As XmlNode = Nothing
        MyBase.AddPropInput = False
        ' Walking from the last item to the first while inserting each element straight after the
        ' same anchor leaves the elements in list order. Example: with items 0 and 2 ticked and
        ' anchor P, the order goes P,2 and then P,0,2.
        For i As Integer = clbList.Items.Count - 1 To 0 Step -1
            ' An item being unticked matches neither branch, so no element is written for it.
            If e.Index = i And (e.NewValue = CheckState.Checked) Then
                changeNode = cloneNode.Clone
                changeNode.InnerText = getCodeValue(clbList.Items(i).ToString)
                If _previousNode IsNot Nothing Then
                    _parentNode.InsertAfter(changeNode, _previousNode)
                ElseIf _nextNode IsNot Nothing Then
                    _parentNode.InsertBefore(changeNode, _nextNode)
                Else
                    _parentNode.AppendChild(changeNode)
                End If
                MyBase.AddPropInput = True
            ElseIf e.Index <> i And clbList.GetItemChecked(i) Then
                changeNode = cloneNode.Clone
                changeNode.InnerText = getCodeValue(clbList.Items(i).ToString)
                If _previousNode IsNot Nothing Then
                    _parentNode.InsertAfter(changeNode, _previousNode)
                ElseIf _nextNode IsNot Nothing Then
                    _parentNode.InsertBefore(changeNode, _nextNode)
                Else
                    _parentNode.AppendChild(changeNode)
                End If
                MyBase.AddPropInput = True
            End If
        Next
    End Sub

    Private Sub clbList_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clbList.Leave
        If Me.recordClass IsNot Nothing Then Me.recordClass.setEndValue(Me)
    End Sub
End Class
