''' <summary>
''' 操作履歴
''' </summary>
Public Class clsRecord
    ''' <summary>画面</summary>
    Private _form As frm1
    ''' <summary>操作履歴リスト</summary>
    Private _valueList As IList(Of clsRecordValueSet)

    ''' <summary>操作内容（値変更開始時点）</summary>
    Private _currentValueSet As clsRecordValueSet
    ''' <summary>操作履歴の位置</summary>
    Private _currentListPoint As Integer

    ''' <summary>アンドゥー操作内</summary>
    Private _isUndoRedo As Boolean

    ''' <summary>
    ''' Largest number of history entries kept; when a new entry makes the count exceed it, the
    ''' oldest entry is dropped and the position moves back by one.
    ''' </summary>
    Const CNST_MAX_COUNT As Integer = 10

    ''' <summary>
    ''' Raised each time a changed operation is appended to the history, after the position has been
    ''' moved onto that new entry.
    ''' </summary>
    Event GetRecord()

    ''' <summary>コンストラクタ</summary>
    ''' <param name="targetForm">画面</param>
    Public Sub New(ByVal targetForm As frm1)
        _form = targetForm
        ' Until clear is called the position is the Integer default 0 rather than -1; with an
        ' empty list the first recorded change still lands at index 0 because the trim loop then
        ' runs from -1 down to 1 and does nothing.
        _valueList = New List(Of clsRecordValueSet)
    End Sub

    ''' <summary>
    ''' Gives the start snapshot of the operation in progress, or Nothing when none is pending,
    ''' since SaveValue and setEndValue reset the pending set after each check.
    ''' </summary>
    ReadOnly Property startValue() As clsRecordValue
        Get
            If _currentValueSet IsNot Nothing Then
                Return _currentValueSet.startValue
            End If
            Return Nothing
        End Get
    End Property
    ReadOnly Property endValue() As clsRecordValue
        Get
            If _currentValueSet IsNot Nothing Then
                Return _currentValueSet.endValue
            End If
            Return Nothing
        End Get
    End Property


    ''' <summary>
    ''' 操作履歴の一番前か？
    ''' </summary>
    ''' <returns>true:一番前,false:一番前ではない</returns>
    Public Function isFirst() As Boolean
        ' -1 is the position before the first entry, reached when undo has rolled back index 0 or
        ' after clear; undo does nothing there.
        If _currentListPoint = -1 Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' 操作履歴の一番後か？
    ''' </summary>
    ''' <returns>true:一番後,false:一番後ではない</returns>
    Public Function isLast() As Boolean
        ' True when the position is on the last entry, so redo has nothing to do; with an empty
        ' list and position -1 this is also True, because 0 = 0.
        If _currentListPoint + 1 = _valueList.Count Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' クリア
    ''' </summary>
    Public Sub clear()
        ' -1 is the marker that isFirst, undo and ChangePanel test for "no current entry".
        _currentListPoint = -1
        _currentValueSet = Nothing
        _valueList = Nothing
        _valueList = New List(Of clsRecordValueSet)
    End Sub

    ''' <summary>
    ''' 操作履歴存在するか？
    ''' </summary>
    ''' <returns>True：存在する,false；存在しない</returns>
    Public Function hasRecord() As Boolean
        If _valueList.Count <> 0 Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' 操作内容の開始時点設定
    ''' </summary>
    ''' <param name="targetControl">値変更中に操作したコントロール</param>
    Public Sub setStartValue(ByRef targetControl As Control)
        ' While undo or redo writes values into controls, no new snapshot may start, so any call
        ' made during that time returns at once.
        If _isUndoRedo Then
            Return
        End If
        ' A new pending set replaces any earlier one even when the control type is unsupported;
        ' then startValue stays Nothing and the next SaveValue or setEndValue returns early.
        _currentValueSet = New clsRecordValueSet

        ' getValue only picks the snapshot subclass for the control type; setControlValue then
        ' reads the control's current state and its ancestors into it.
        Dim value As clsRecordValue = getValue(targetControl)
        If value IsNot Nothing Then
            value.setControlValue(targetControl)
            _currentValueSet.startValue = value
        End If
    End Sub

    ''' <summary>
    ''' 操作結果設定
    ''' </summary>
    Public Sub SaveValue()
        If _isUndoRedo Then
            Return
        End If
        '操作開始時点の値存在する場合
        If _currentValueSet IsNot Nothing Then
            ' Without a start snapshot there is nothing to compare, so the pending set is left in
            ' place.
            If _currentValueSet.startValue Is Nothing Then
                Return
            End If
            ' The end state is read from the control recorded at the start, not from a parameter;
            ' the same control is used again at the end to open the next operation, so repeated
            ' saves chain one change after another.
            Dim control As Control = _currentValueSet.startValue.currentUcControl
            Dim value As clsRecordValue = getValue(control)
            If value IsNot Nothing Then
                value.setControlValue(control)
            End If
            ' Only a real change is stored: compare is True when the control and its value are
            ' both unchanged, and in that case the history is not touched.
            If value IsNot Nothing AndAlso Not value.compare(_currentValueSet.startValue) Then
                _currentValueSet.endValue = value
                Dim i As Integer
                ' Entries after the current position, the ones that could still be redone, are
                ' discarded before the new entry is added; for example, with 5 entries at position
                ' 2, i runs from 4 down to 3, and the new entry becomes index 3.
                For i = _valueList.Count - 1 To _currentListPoint + 1 Step -1
                    _valueList.RemoveAt(i)
                Next
                _valueList.Add(_currentValueSet)
                _currentListPoint = _valueList.Count - 1
                RaiseEvent GetRecord()
            End If
            ' The pending set is cleared whether or not a change was recorded.
            _currentValueSet = Nothing
            ' For example, 11 entries at position 10: each entry is copied one slot down, the
            ' duplicate at the end is removed and the position becomes 9, so the oldest entry is
            ' gone and the position still points at the newest one.
            If _valueList.Count > CNST_MAX_COUNT Then
                Dim j As Integer
                For j = 1 To _valueList.Count - 1 Step 1
                    _valueList(j - 1) = _valueList(j)
                Next
                _valueList.RemoveAt(_valueList.Count - 1)
                _currentListPoint = _currentListPoint - 1
            End If
            '操作開始時点設定
            setStartValue(control)
        End If
    End Sub

    ''' <summary>
    ''' 操作内容の結果時点設定
    ''' </summary>
    ''' <param name="targetControl">値変更中に操作したコントロール</param>
    Public Sub setEndValue(ByRef targetControl As Control)
        ' Same recording steps as SaveValue, but the end state comes from the passed control and
        ' no new operation is started afterwards, so startValue stays Nothing until setStartValue
        ' is called again.
        If _isUndoRedo Then
            Return
        End If
        '操作開始時点の値存在する場合
        If _currentValueSet IsNot Nothing Then
            If _currentValueSet.startValue Is Nothing Then
                Return
            End If

            ' compare also requires the same control instance, so if targetControl is not the
            ' control recorded at the start, the pair counts as a change even when the values are
            ' equal.
            Dim value As clsRecordValue = getValue(targetControl)
            If value IsNot Nothing Then
                value.setControlValue(targetControl)
            End If
            If value IsNot Nothing AndAlso Not value.compare(_currentValueSet.startValue) Then
                _currentValueSet.endValue = value
                Dim i As Integer
                For i = _valueList.Count - 1 To _currentListPoint + 1 Step -1
                    _valueList.RemoveAt(i)
                Next
                _valueList.Add(_currentValueSet)
                _currentListPoint = _valueList.Count - 1
                RaiseEvent GetRecord()
            End If
            _currentValueSet = Nothing
            If _valueList.Count > CNST_MAX_COUNT Then
                Dim j As Integer
                For j = 1 To _valueList.Count - 1 Step 1
                    _valueList(j - 1) = _valueList(j)
                Next
                _valueList.RemoveAt(_valueList.Count - 1)
                _currentListPoint = _currentListPoint - 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' アンドゥ操作
    ''' </summary>
    Public Sub undo()
        If _valueList.Count = 0 Then
            Return
        End If
        If _currentListPoint = -1 Then
            Return
        End If
        ' With the flag set, calls to setStartValue, SaveValue or setEndValue made while values
        ' are being written return at once.
        _isUndoRedo = True
        ' Restores the state from before the current entry's operation, then steps back one entry.
        setValue(_valueList(_currentListPoint).startValue)
        _currentListPoint = _currentListPoint - 1
        ' ChangePanel runs after the decrement, so it switches to the panel of the entry that is
        ' now current, or does nothing at -1.
        ChangePanel()
        ' When an earlier entry remains, its control's tab is shown and focused; otherwise the tab
        ' of entry 0, the one just undone, is shown without focus.
        If _currentListPoint <> -1 Then
            ChangeTab(_valueList(_currentListPoint).startValue.currentUcControl)
            _valueList(_currentListPoint).startValue.currentUcControl.Focus()
        Else
            ChangeTab(_valueList(0).startValue.currentUcControl)
        End If
        _isUndoRedo = False
        ' After the flag is cleared, the end value of the entry now current is written again and a
        ' new pending operation starts from its control, so the next edit is measured against that
        ' state.
        If _currentListPoint <> -1 Then
            setValue(_valueList(_currentListPoint).endValue)
            setStartValue(_valueList(_currentListPoint).endValue.currentUcControl)
        End If
    End Sub

    ''' <summary>
    ''' リドゥ操作
    ''' </summary>
    Public Sub redo()
        ' Does nothing with an empty history or when the position is already on the last entry;
        ' both sides of Or are always evaluated.
        If _valueList.Count = 0 Or _valueList.Count - 1 = _currentListPoint Then
            Return
        End If
        _isUndoRedo = True
        ' The position is advanced before ChangePanel so that the panel of the entry being redone
        ' is the one shown.
        _currentListPoint = _currentListPoint + 1
        ChangePanel()
        setValue(_valueList(_currentListPoint).endValue)
        ChangeTab(_valueList(_currentListPoint).endValue.currentUcControl)
        _valueList(_currentListPoint).endValue.currentUcControl.Focus()
        _isUndoRedo = False
        ' Starts a pending operation from the redone control only after the flag is cleared, so
        ' the next edit compares against the redone value.
        setStartValue(_valueList(_currentListPoint).endValue.currentUcControl)
    End Sub
    
    ''' <summary>
    ''' タブ切り替え
    ''' </summary>
    Private Sub ChangeTab(ByRef targetControl As ucControlCommon)
        ' Walks from the control up through every parent and selects each TabPage it finds in its
        ' parent TabControl, so nested tabs all end up showing the control.
        Dim control As Control = targetControl
        While control IsNot Nothing
            If TypeOf control Is TabPage Then
                CType(CType(control, TabPage).Parent, TabControl).SelectedTab = CType(control, TabPage)
            End If
            control = control.Parent
        End While
    End Sub

    ''' <summary>
    ''' パネル切り替え
    ''' </summary>
    Private Sub ChangePanel()
        If _currentListPoint = -1 Then
            Return
        End If
        ' Compares the panel shown now with the ucCommon ancestor stored in the current entry's
        ' start snapshot; nothing happens when they already match.
        If _form._panels.CurrentPanel IsNot _valueList(_currentListPoint).startValue.parentUcCommon Then
            ' A stored ancestor equal to DefaultPanel is reached by clearing tsbMode and calling
            ' ChangeMode(True); any other panel is reached through the tree nodes.
            If _valueList(_currentListPoint).startValue.parentUcCommon Is _form._panels.DefaultPanel Then
                _form.tsbMode.Checked = False
                _form.ChangeMode(True)
            Else
                selectNodes(_form.tvNodes.Nodes)
            End If
        End If
    End Sub

    ''' <summary>
    ''' ノード選択
    ''' </summary>
    ''' <param name="pNodes">ノード</param>
    Private Sub selectNodes(ByRef pNodes As TreeNodeCollection)
        Dim node As TreeNode
        For Each node In pNodes
            ' Depth-first search for the node whose Name equals the stored ancestor's myName;
            ' before the node is selected, the mode is switched away from the default panel if
            ' that panel is showing.
            If node.Name = _valueList(_currentListPoint).startValue.parentUcCommon.myName Then
                If _form._panels.CurrentPanel Is _form._panels.DefaultPanel Then
                    _form.tsbMode.Checked = True
                    _form.ChangeMode(False)
                End If
                _form.tvNodes.SelectedNode = node
                ' Return ends only the current level of recursion; callers higher up keep scanning
                ' their remaining nodes.
                Return
            Else
                selectNodes(node.Nodes)
            End If
        Next
    End Sub


    ''' <summary>
    ''' 値設定
    ''' </summary>
    ''' <param name="recordValue">設定する値</param>
    Private Sub setValue(ByRef recordValue As clsRecordValue)
        ' Writes a snapshot back into its control by choosing the branch that matches the
        ' snapshot's subclass; snapshots of other types are ignored.
        If TypeOf recordValue Is clsRecordValueUcText Then
            CType(recordValue.currentUcControl, ucText).txtText.Text = CType(recordValue, clsRecordValueUcText).textValue
        ElseIf TypeOf recordValue Is clsRecordValueUcCheckedListBox Then
            Dim clb As CheckedListBox = CType(recordValue.currentUcControl, ucCheckedListBox).clbList
            Dim i As Integer
            For i = 0 To clb.Items.Count - 1
                ' Every item is unchecked first, so items missing from CheckNo end up unchecked
                ' and the listed indices are then checked.
                clb.SetItemChecked(i, False)
            Next
            Dim listNo As Integer
            For Each listNo In CType(recordValue, clsRecordValueUcCheckedListBox).CheckNo
                clb.SetItemChecked(listNo, True)
            Next
        ElseIf TypeOf recordValue Is clsRecordValueUcCombo Then
            CType(recordValue.currentUcControl, ucComboBox).cmbCombo.Text = CType(recordValue, clsRecordValueUcCombo).textValue
        ElseIf TypeOf recordValue Is clsRecordValueUcMultiText Then
            Dim uc As ucMultiText = CType(recordValue.currentUcControl, ucMultiText)
            Dim i As Integer
            ' Overwrites RowDatas position by position for its current count, so Values needs at
            ' least that many items, and then pushes the rows into the grid.
            For i = 0 To uc.RowDatas.Count - 1
                uc.RowDatas(i) = CType(recordValue, clsRecordValueUcMultiText).Values(i)
            Next
            uc.setRowDatasToDataGridView()
        ElseIf TypeOf recordValue Is clsRecordValueUcNumberText Then
            CType(recordValue.currentUcControl, ucNumberText).txtText.Text = CType(recordValue, clsRecordValueUcNumberText).textValue
        ElseIf TypeOf recordValue Is clsRecordValueUcTel Then
            CType(recordValue.currentUcControl, ucTel).txtText.Text = CType(recordValue, clsRecordValueUcTel).textValue
        ElseIf TypeOf recordValue Is clsRecordValueUcPolygon Then
            Dim uc As ucPolygon = CType(recordValue.currentUcControl, ucPolygon)
            uc.RowDatasX.Clear()
            uc.RowDatasy.Clear()
            Dim listX As IList(Of String) = CType(recordValue, clsRecordValueUcPolygon).ValuesX
            Dim listY As IList(Of String) = CType(recordValue, clsRecordValueUcPolygon).ValuesY
            Dim i As Integer
            For i = 0 To listX.Count - 1
                uc.RowDatasX(i) = listX(i)
                uc.RowDatasy(i) = listY(i)
            Next
            uc.setRowDatasToDataGridView()
        ElseIf TypeOf recordValue Is clsRecordValueUcDateOnly Then
            ' Date.MinValue, which setControlValue stores when the three boxes do not parse, is
            ' shown as three empty boxes; otherwise the year is written unpadded and month and day
            ' as two digits, for example month 3 becomes "03".
            If CType(recordValue, clsRecordValueUcDateOnly).dateValue = Date.MinValue Then
                CType(recordValue.currentUcControl, ucDate).txtYear.Text = ""
                CType(recordValue.currentUcControl, ucDate).txtMonth.Text = ""
                CType(recordValue.currentUcControl, ucDate).txtDay.Text = ""
            Else
                CType(recordValue.currentUcControl, ucDate).txtYear.Text = CType(recordValue, clsRecordValueUcDateOnly).dateValue.Year.ToString
                CType(recordValue.currentUcControl, ucDate).txtMonth.Text = CType(recordValue, clsRecordValueUcDateOnly).dateValue.Month.ToString("00")
                CType(recordValue.currentUcControl, ucDate).txtDay.Text = CType(recordValue, clsRecordValueUcDateOnly).dateValue.Day.ToString("00")
            End If
        ElseIf TypeOf recordValue Is clsRecordValueUcCity Then
            CType(recordValue.currentUcControl, ucCity).txtText.Text = CType(recordValue, clsRecordValueUcCity).textValue
        End If
    End Sub

    ''' <summary>
    ''' 対象コントロールの値取得
    ''' </summary>
    ''' <param name="targetControl">対象コントロール</param>
    ''' <returns>対象コントロールの値</returns>
    Private Function getValue(ByRef targetControl As Control) As clsRecordValue

        ' Returns an empty snapshot of the subclass that matches the control type, or Nothing for
        ' any other control; the first matching TypeOf test wins.
        If TypeOf targetControl Is ucText Then
            Return New clsRecordValueUcText
        ElseIf TypeOf targetControl Is ucCheckedListBox Then
            Return New clsRecordValueUcCheckedListBox
        ElseIf TypeOf targetControl Is ucComboBox Then
            Return New clsRecordValueUcCombo
        ElseIf TypeOf targetControl Is ucMultiText Then
            Return New clsRecordValueUcMultiText
        ElseIf TypeOf targetControl Is ucNumberText Then
            Return New clsRecordValueUcNumberText
        ElseIf TypeOf targetControl Is ucTel Then
            Return New clsRecordValueUcTel
        ElseIf TypeOf targetControl Is ucPolygon Then
            Return New clsRecordValueUcPolygon
        ElseIf TypeOf targetControl Is ucDate Then
            Return New clsRecordValueUcDateOnly
        ElseIf TypeOf targetControl Is ucCity Then
            Return New clsRecordValueUcCity
        Else
            Return Nothing
        End If

    End Function
End Class

''' <summary>
''' 操作内容
''' </summary>
Public Class clsRecordValueSet
    ''' <summary>操作開始時点の値</summary>
    Private _startValue As clsRecordValue
    ''' <summary>操作結果時点の値</summary>
    Private _endValue As clsRecordValue

    ''' <summary>
    ''' Snapshot taken when the operation began; the pair is appended to the history only after
    ''' endValue has been set to a differing snapshot.
    ''' </summary>
    Property startValue() As clsRecordValue
        Get
            Return _startValue
        End Get
        Set(ByVal vstartValue As clsRecordValue)
            _startValue = vstartValue
        End Set
    End Property
    Property endValue() As clsRecordValue
        Get
            Return _endValue
        End Get
        Set(ByVal vendValue As clsRecordValue)
            _endValue = vendValue
        End Set
    End Property

End Class


''' <summary>
''' 操作前後の状態
''' </summary>
Public MustInherit Class clsRecordValue
    '画面要素共通クラス
    Private _parentUcCommon As ucCommon
    '画面要素共通コントロールクラス
    Private _ucControlCommon As ucControlCommon

    ''' <summary>
    ''' Outermost ucCommon ancestor: the loop keeps overwriting the field, so for a control inside
    ''' ucCommon A inside ucCommon B, B is kept.
    ''' </summary>
    ReadOnly Property parentUcCommon() As ucCommon
        Get
            Return _parentUcCommon
        End Get
    End Property
    ReadOnly Property currentUcControl() As ucControlCommon
        Get
            Return _ucControlCommon
        End Get
    End Property

    ''' <summary>
    ''' メンバー変数に値を設定
    ''' </summary>
    ''' <param name="targetControl">対象コントロール</param>
    Public Overridable Sub setControlValue(ByRef targetControl As Control)
        ' The search starts at the parent, so the control itself is never taken as its own
        ' ucCommon.
        Dim parent As Control = targetControl.Parent
        While parent IsNot Nothing
            If TypeOf parent Is ucCommon Then
                _parentUcCommon = parent
            End If
            parent = parent.Parent
        End While
        ' The control itself is stored; compare in each subclass uses reference identity on it, so
        ' snapshots of different controls never compare as equal.
        _ucControlCommon = targetControl
    End Sub

    ''' <summary>
    ''' 値の比較
    ''' </summary>
    ''' <param name="recordValue">比較対象の値</param>
    ''' <returns>True：同じ、False；以外</returns>
    Public MustOverride Function compare(ByRef recordValue As clsRecordValue) As Boolean
End Class

''' <summary>
''' 操作前後の状態「テキストボックス」
''' </summary>
Public Class clsRecordValueUcText
    Inherits clsRecordValue

    '値
    Private _textValue As String

    ReadOnly Property textValue() As String
        Get
            Return _textValue
        End Get
    End Property

    Public Overrides Sub setControlValue(ByRef targetControl As Control)
        MyBase.setControlValue(targetControl)
        ' For a control of another type textValue stays Nothing.
        If TypeOf targetControl Is ucText Then
            _textValue = CType(targetControl, ucText).txtText.Text
        End If
    End Sub

    Public Overrides Function compare(ByRef recordValue As clsRecordValue) As Boolean
        If Not TypeOf recordValue Is clsRecordValueUcText Then
            Return False
        End If
        ' VB string equality treats Nothing and "" as equal, so an unset value matches an empty
        ' text box.
        If Me.currentUcControl Is recordValue.currentUcControl _
                AndAlso _textValue = CType(recordValue, clsRecordValueUcText).textValue Then
            Return True
        Else
            Return False
        End If
    End Function
End Class

''' <summary>
''' 操作前後の状態「チェックリスト」
''' </summary>
Public Class clsRecordValueUcCheckedListBox
    Inherits clsRecordValue
    ''' <summary>選択されているリスト位置</summary>
    Private _checkNo As IList(Of Integer)

    ''' <summary>
    ''' Starts empty; setControlValue appends to it.
    ''' </summary>
    Public Sub New()
        _checkNo = New List(Of Integer)
    End Sub
    ReadOnly Property CheckNo() As IList(Of Integer)
        Get
            Return _checkNo
        End Get
    End Property

    Public Overrides Sub setControlValue(ByRef targetControl As Control)
        MyBase.setControlValue(targetControl)
        If TypeOf targetControl Is ucCheckedListBox Then
            Dim clb As CheckedListBox = CType(targetControl, ucCheckedListBox).clbList
            Dim i As Integer
            ' Stores the indices of the checked items; for example, five items with 1 and 3
            ' checked give {1, 3}.
            For i = 0 To clb.Items.Count - 1
                If clb.GetItemChecked(i) Then
                    _checkNo.Add(i)
                End If
            Next
        End If
    End Sub

    Public Overrides Function compare(ByRef recordValue As clsRecordValue) As Boolean
        If Not TypeOf recordValue Is clsRecordValueUcCheckedListBox Then
            Return False
        End If
        ' The comparison ignores order: equal counts, then each index is looked up in the other
        ' list, so {1, 3} and {3, 1} are equal; with different controls the function runs to its
        ' end and returns the default False.
        If Me.currentUcControl Is recordValue.currentUcControl Then
            If _checkNo.Count <> CType(recordValue, clsRecordValueUcCheckedListBox).CheckNo.Count Then
                Return False
            Else
                Dim i As Integer
                For Each i In _checkNo
                    If Not CType(recordValue, clsRecordValueUcCheckedListBox).CheckNo.Contains(i) Then
                        Return False
                    End If
                Next
                Return True
            End If
        End If
    End Function
End Class

''' <summary>
''' 操作前後の状態「コンボボックス」
''' </summary>
Public Class clsRecordValueUcCombo
    Inherits clsRecordValue

    '値
    Private _textValue As String

    ReadOnly Property textValue() As String
        Get
            Return _textValue
        End Get
    End Property
    Public Overrides Sub setControlValue(ByRef targetControl As Control)
        MyBase.setControlValue(targetControl)
        If TypeOf targetControl Is ucComboBox Then
            ' Stores the combo's displayed Text rather than a selected index.
            _textValue = CType(targetControl, ucComboBox).cmbCombo.Text
        End If
    End Sub
    Public Overrides Function compare(ByRef recordValue As clsRecordValue) As Boolean
        If Not TypeOf recordValue Is clsRecordValueUcCombo Then
            Return False
        End If
        If Me.currentUcControl Is recordValue.currentUcControl _
               AndAlso _textValue = CType(recordValue, clsRecordValueUcCombo).textValue Then
            Return True
        Else
            Return False
        End If
    End Function
End Class

''' <summary>
''' 操作前後の状態「グリッド」
''' </summary>
Public Class clsRecordValueUcMultiText
    Inherits clsRecordValue

    '値
    Private _ValueList As IList(Of String)
    Public Sub New()
        _ValueList = New List(Of String)
    End Sub
    ReadOnly Property Values() As IList(Of String)
        Get
            Return _ValueList
        End Get
    End Property
    Public Overrides Sub setControlValue(ByRef targetControl As Control)
        MyBase.setControlValue(targetControl)
        If TypeOf targetControl Is ucMultiText Then
            Dim uc As ucMultiText = CType(targetControl, ucMultiText)
            Dim i As Integer
            ' Copies every RowDatas string in row order.
            For i = 0 To uc.RowDatas.Count - 1
                _ValueList.Add(uc.RowDatas(i))
            Next
        End If
    End Sub

    Public Overrides Function compare(ByRef recordValue As clsRecordValue) As Boolean
        If Not TypeOf recordValue Is clsRecordValueUcMultiText Then
            Return False
        End If
        ' Rows are compared position by position over this snapshot's count; with different
        ' controls the function returns the default False.
        If Me.currentUcControl Is recordValue.currentUcControl Then
            Dim i As Integer
            For i = 0 To _ValueList.Count - 1
                If _ValueList(i) <> CType(recordValue, clsRecordValueUcMultiText).Values(i) Then
                    Return False
                End If
            Next
            Return True
        End If
    End Function
End Class
''' <summary>
''' 操作前後の状態「数値のテキストボックス」
''' </summary>
Public Class clsRecordValueUcNumberText
    Inherits clsRecordValue

    '値
    Private _textValue As String

    ReadOnly Property textValue() As String
        Get
            Return _textValue
        End Get
    End Property
    Public Overrides Sub setControlValue(ByRef targetControl As Control)
        MyBase.setControlValue(targetControl)
        If TypeOf targetControl Is ucNumberText Then
            ' The raw text is stored and compared, so "1" and "01" count as different values.
            _textValue = CType(targetControl, ucNumberText).txtText.Text
        End If
    End Sub
    Public Overrides Function compare(ByRef recordValue As clsRecordValue) As Boolean
        If Not TypeOf recordValue Is clsRecordValueUcNumberText Then
            Return False
        End If
        If Me.currentUcControl Is recordValue.currentUcControl _
               AndAlso _textValue = CType(recordValue, clsRecordValueUcNumberText).textValue Then
            Return True
        Else
            Return False
        End If
    End Function
End Class
''' <summary>
''' 操作前後の状態「電話番号」
''' </summary>
Public Class clsRecordValueUcTel
    Inherits clsRecordValue

    '値
    Private _textValue As String

    ReadOnly Property textValue() As String
        Get
            Return _textValue
        End Get
    End Property
    Public Overrides Sub setControlValue(ByRef targetControl As Control)
        MyBase.setControlValue(targetControl)
        If TypeOf targetControl Is ucTel Then
            ' The text is stored as typed and compared as a string.
            _textValue = CType(targetControl, ucTel).txtText.Text
        End If
    End Sub
    Public Overrides Function compare(ByRef recordValue As clsRecordValue) As Boolean
        If Not TypeOf recordValue Is clsRecordValueUcTel Then
            Return False
        End If
        If Me.currentUcControl Is recordValue.currentUcControl _
               AndAlso _textValue = CType(recordValue, clsRecordValueUcTel).textValue Then
            Return True
        Else
            Return False
        End If
    End Function
End Class

''' <summary>
''' 操作前後の状態「ポリゴン」
''' </summary>
Public Class clsRecordValueUcPolygon
    Inherits clsRecordValue
    '値
    Private _ValueListX As IList(Of String)
    Private _ValueListY As IList(Of String)
    Public Sub New()
        _ValueListX = New List(Of String)
        _ValueListY = New List(Of String)
    End Sub
    ReadOnly Property ValuesX() As IList(Of String)
        Get
            Return _ValueListX
        End Get
    End Property
    ReadOnly Property ValuesY() As IList(Of String)
        Get
            Return _ValueListY
        End Get
    End Property
    Public Overrides Sub setControlValue(ByRef targetControl As Control)
        MyBase.setControlValue(targetControl)
        If TypeOf targetControl Is ucPolygon Then
            Dim uc As ucPolygon = CType(targetControl, ucPolygon)
            Dim i As Integer
            ' X and Y are copied in parallel, both indexed by the count of RowDatasX.
            For i = 0 To uc.RowDatasX.Count - 1
                _ValueListX.Add(uc.RowDatasX(i))
                _ValueListY.Add(uc.RowDatasy(i))
            Next
        End If
    End Sub

    Public Overrides Function compare(ByRef recordValue As clsRecordValue) As Boolean
        If Not TypeOf recordValue Is clsRecordValueUcPolygon Then
            Return False
        End If
        If Me.currentUcControl Is recordValue.currentUcControl Then
            ' Point lists must have equal X counts, and every index must match in both X and Y; Or
            ' evaluates both comparisons.
            If _ValueListX.Count <> CType(recordValue, clsRecordValueUcPolygon).ValuesX.Count Then
                Return False
            Else
                Dim i As Integer
                For i = 0 To _ValueListX.Count - 1
                    If _ValueListX(i) <> CType(recordValue, clsRecordValueUcPolygon).ValuesX(i) Or _
                        _ValueListY(i) <> CType(recordValue, clsRecordValueUcPolygon).ValuesY(i) Then
                        Return False
                    End If
                Next
                Return True
            End If
        End If
    End Function
End Class


''' <summary>
''' 操作前後の状態「日付」
''' </summary>
Public Class clsRecordValueUcDateOnly
    Inherits clsRecordValue

    '値
    Private _date As Date

    ReadOnly Property dateValue() As Date
        Get
            Return _date
        End Get
    End Property

    Public Overrides Sub setControlValue(ByRef targetControl As Control)
        MyBase.setControlValue(targetControl)
        If TypeOf targetControl Is ucDate Then
            Dim d As Date
            ' The three boxes are joined with "/" and parsed by Date.TryParse under the current
            ' culture; any parse failure, such as an empty day box, falls through to the code
            ' below.
            If Date.TryParse(CType(targetControl, ucDate).txtYear.Text & "/" & CType(targetControl, ucDate).txtMonth.Text & "/" & CType(targetControl, ucDate).txtDay.Text, d) Then
                _date = d
                Return
            End If
        End If
        If TypeOf targetControl Is ucDate Then
            ' Nothing for a Date is Date.MinValue, which setValue shows as empty boxes; for that
            ' reason two different unparsable inputs on the same control compare as equal.
            _date = Nothing
        End If
    End Sub

    Public Overrides Function compare(ByRef recordValue As clsRecordValue) As Boolean
        If Not TypeOf recordValue Is clsRecordValueUcDateOnly Then
            Return False
        End If
        If Me.currentUcControl Is recordValue.currentUcControl _
                   AndAlso _date = CType(recordValue, clsRecordValueUcDateOnly).dateValue Then
            Return True
        Else
            Return False
        End If
    End Function
End Class


''' <summary>
''' 操作前後の状態「都道府県市区町村」
''' </summary>
Public Class clsRecordValueUcCity
    Inherits clsRecordValue

    '値
    Private _textValue As String

    ReadOnly Property textValue() As String
        Get
            Return _textValue
        End Get
    End Property
    Public Overrides Sub setControlValue(ByRef targetControl As Control)
        MyBase.setControlValue(targetControl)
        If TypeOf targetControl Is ucCity Then
            ' The text is stored as typed, and compare treats it the same way as the other text
            ' snapshots.
            _textValue = CType(targetControl, ucCity).txtText.Text
        End If
    End Sub
    Public Overrides Function compare(ByRef recordValue As clsRecordValue) As Boolean
        If Not TypeOf recordValue Is clsRecordValueUcCity Then
            Return False
        End If
        If Me.currentUcControl Is recordValue.currentUcControl _
               AndAlso _textValue = CType(recordValue, clsRecordValueUcCity).textValue Then
            Return True
        Else
            Return False
        End If
    End Function
End Class
