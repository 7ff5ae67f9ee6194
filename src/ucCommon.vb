''' <summary>
''' Gathers every ucControlCommon and ucPanelCommon nested anywhere under this control, then fans
''' calls out to them and relays their events upward. A derived control calls
''' createChildControlCommonList first, because the lists it fills are what initializeUcControls,
''' setRecordClass, initializeChildValue, SetXmlNode and setValidateGroup walk. Before that call,
''' those methods reach no child. initializeUcControls subscribes to the children's events. Messages
''' are re-raised with this control as sender, and every entry change triggers a fresh entryCheck
''' over all children, which is raised as EntryChangeChild. The caption and count labels are rebuilt
''' whenever their backing strings are set.
''' </summary>
Public Class ucCommon
    ''' <summary>
    ''' Every ucControlCommon found by the recursive scan, in depth-first order, including controls
    ''' that sit inside a ucPanelCommon.
    ''' </summary>
    Private _ucControlCommonList As Generic.IList(Of ucControlCommon) = New Generic.List(Of ucControlCommon)
    ''' <summary>
    ''' Holds both kinds in one list, in scan order, and is filled in step with the other two lists.
    ''' </summary>
    Private _ucControlCommonAnducPanelCommonList As Generic.IList(Of Control) = New Generic.List(Of Control)
    Private _ucPanelCommonList As Generic.IList(Of ucPanelCommon) = New Generic.List(Of ucPanelCommon)
    Public Delegate Sub EntryChangeChildEventHandler(ByVal sender As Object, ByVal e As entryChildEventArgs)
    Public Event EntryChangeChild As EntryChangeChildEventHandler
    ''' <summary>
    ''' Recomputed on every read through entryCheck, so it reflects the children's current state
    ''' rather than the last raised event.
    ''' </summary>
    Public ReadOnly Property isAllEntry() As entryChildEventArgs.enmEntryChange
        Get
            Return Me.entryCheck
        End Get
    End Property
    Public Delegate Sub MessageEventHandler(ByVal sender As Object, ByVal e As selectMessageEventArgs)
    Public Event Message As MessageEventHandler
    ''' <summary>
    '''  パネルのパス等を保持する
    ''' </summary>
    ''' <remarks></remarks>
    Private _panels As clsFormPanels
    Public Property formPanels() As clsFormPanels
        Get
            Return _panels
        End Get
        Set(ByVal value As clsFormPanels)
            _panels = value
        End Set
    End Property
    Private _enabled As Boolean
    Public Property ControlEnabled() As Boolean
        Get
            Return _enabled
        End Get
        Set(ByVal value As Boolean)
            _enabled = value
        End Set
    End Property
    Public Property VisibleLabelCpation2() As Boolean
        Get
            Return lblCaption2.Visible
        End Get
        Set(ByVal value As Boolean)
            lblCaption2.Visible = value
        End Set
    End Property
    Public Property VisibleCountLabel() As Boolean
        Get
            Return lblCount.Visible
        End Get
        Set(ByVal value As Boolean)
            lblCount.Visible = value
        End Set
    End Property
    Private _count As String
    Public Property Count() As String
        Get
            Return _count
        End Get
        Set(ByVal value As String)
            _count = value
            ' Refreshes lblCount immediately; the label stays blank until CountTotal is also
            ' non-empty.
            Call setCountLabel()
        End Set
    End Property
    Private _countTotal As String
    Public Property CountTotal() As String
        Get
            Return _countTotal
        End Get
        Set(ByVal value As String)
            _countTotal = value
            Call setCountLabel()
        End Set
    End Property
    Private _bunrui As String
    Public Property BunruiValue() As String
        Get
            Return _bunrui
        End Get
        Set(ByVal value As String)
            _bunrui = value
            ' The caption and myName both depend on the pair of BunruiValue and titleValue, so
            ' each setter rebuilds them using whatever value the other currently holds.
            Call setCaption()
            Call setMyName()
        End Set
    End Property
    Private _title As String
    Public Property titleValue() As String
        Get
            Return _title
        End Get
        Set(ByVal value As String)
            _title = value
            Call setCaption()
            Call setMyName()
        End Set
    End Property
    Private _myName As String
    Public Property myName() As String
        Get
            Return _myName
        End Get
        Set(ByVal value As String)
            _myName = value
        End Set
    End Property
  
    ''' <summary>
    ''' Run after the designer has created the child controls and before the fan-out methods below;
    ''' it appends to the existing lists rather than replacing them.
    ''' </summary>
    Protected Sub createChildControlCommonList()
        Call createChildControlCommonList(Me.Controls)
    End Sub
    ''' <summary>
    ''' Searches all descendants, not only direct children, and returns the first control whose Name
    ''' matches, or Nothing.
    ''' </summary>
    Public Function getChildControl(ByVal controlName As String) As Control
        Return getControl(Me.Controls, controlName)
    End Function
    Public Sub initializeUcControls(ByRef initializer As clsInitializer)
        For Each control As ucControlCommon In _ucControlCommonList
            Call initializeChildUcControls(initializer)
            ' ucSelect children build their control list before the initializer assigns their
            ' initial value, code and dependent control.
            If TypeOf control Is ucSelect Then
                'setcontrollist
                DirectCast(control, ucSelect).setControlList()
            End If
            initializer.setInitValue(control)
            initializer.setCode(control)
            initializer.setDependentControl(control)

            ' Child messages and entry changes are relayed through MessageRaise and
            ' EntryChangeRaise.
            AddHandler control.Message, AddressOf MessageRaise
            AddHandler control.EntryChange, AddressOf EntryChangeRaise
        Next
        ' Panels contribute only entry changes; their messages are not relayed here.
        For Each control As ucPanelCommon In _ucPanelCommonList
            AddHandler control.EntryChange, AddressOf EntryChangeRaise
        Next
    End Sub
    Public Sub setRecordClass(ByRef recordClass As clsRecord)
        For Each control As ucControlCommon In _ucControlCommonList
            control.setRecordClass(recordClass)
        Next
    End Sub

    Public Overridable Sub initializeChildValue()
        For Each control As ucControlCommon In _ucControlCommonList
            control.initializeValue()
        Next
    End Sub
    Public Overridable Sub SetXmlNode(ByRef xmlDoc As clsXmlDocment)
        For Each control As ucControlCommon In _ucControlCommonList
            control.setXMLNode(xmlDoc)
        Next
    End Sub
    ''' <summary>
    ''' MessageRaise also goes through here, so messages from any depth reach listeners with this
    ''' control as sender.
    ''' </summary>
    Public Sub RaiseMessage(ByVal description As String, ByVal tags As String)
        Dim e As New selectMessageEventArgs
        e.Description = description
        e.Tags = tags
        RaiseEvent Message(Me, e)
    End Sub
    Public Sub setValidateGroup()
        If _ucPanelCommonList.Count = 0 Then
            Return
        End If
        For Each control As ucPanelCommon In _ucPanelCommonList
            control.setValidateGroup()
        Next

    End Sub
    ''' <summary>
    ''' Pre-order walk: a matching control is listed before its descendants. Recursion continues
    ''' into both kinds, so nested panels and controls inside panels are collected too.
    ''' </summary>
    Private Sub createChildControlCommonList(ByVal targetControls As Control.ControlCollection)

        For Each control As Control In targetControls
            If TypeOf control Is ucControlCommon Then
                _ucControlCommonList.Add(DirectCast(control, ucControlCommon))
                _ucControlCommonAnducPanelCommonList.Add(control)

            ElseIf TypeOf control Is ucPanelCommon Then
                _ucControlCommonAnducPanelCommonList.Add(control)
                _ucPanelCommonList.Add(DirectCast(control, ucPanelCommon))
            End If
            Call createChildControlCommonList(control.Controls)
        Next

    End Sub
    Private Sub initializeChildUcControls(ByRef initializer As clsInitializer)
        For Each control As ucControlCommon In _ucControlCommonList
            initializer.setValues(control)
        Next
    End Sub
    Private Function getControl(ByVal targetControls As Control.ControlCollection, _
    ByVal controlName As String) As Control
        'Control,UserControls　全て含んで取得するファンクション
        For Each control As Control In targetControls
            If control.Name = controlName Then
                Return control
            End If
            ' Recurses before moving to the next sibling, so a deeper match under an earlier
            ' sibling wins over a later sibling with the same name.
            Dim findControl As Control = getControl(control.Controls, controlName)
            If findControl IsNot Nothing Then
                Return findControl
            End If
        Next
        Return Nothing
    End Function
    Private Sub setMyName()
        ' For bunrui "A" and title "B" this yields "A_B", and with only a title it is "B". With an
        ' empty title, _myName keeps its previous value. VB compares Nothing as equal to "", so
        ' unset fields count as empty.
        If _title <> "" AndAlso _bunrui <> "" Then
            _myName = _bunrui & "_" & _title
        ElseIf _title <> "" Then
            _myName = _title
        End If
    End Sub
    Private Function getAllEntry() As entryChildEventArgs.enmEntryChange
        
        ' When any panel exists, only the panels' validate groups are checked and controls outside
        ' every panel are ignored. Without panels, every collected control is checked.
        If _ucPanelCommonList.Count <> 0 Then
            For Each ucPanelCommonChild As ucPanelCommon In _ucPanelCommonList
                If Not Me.CheckPanelCommonInput(ucPanelCommonChild) Then
                    Return entryChildEventArgs.enmEntryChange.NotEntryChildExists
                End If
            Next
        Else
            'ucPanelCommonを継承していない場合
            For Each ucControlChild As ucControlCommon In _ucControlCommonList
                If Not Me.CheckUcControlCommon(ucControlChild) Then
                    Return entryChildEventArgs.enmEntryChange.NotEntryChildExists
                End If
            Next
        End If
        Return entryChildEventArgs.enmEntryChange.AllEntry
    End Function
    ''' <summary>
    ''' True as soon as one child shows its must-input picture; the scan covers every control,
    ''' including those inside panels.
    ''' </summary>
    Private Function isMustInputExists() As Boolean

        For Each control As ucControlCommon In _ucControlCommonList
            If control.AddPropMustPictureVisible Then
                Return True
            End If
        Next
        Return False
    End Function

    Private Function CheckPanelCommonInput(ByRef panelCommon As ucPanelCommon) As Boolean
        ' A panel fails when any control in a group selected by isPanelCheck reports a missing
        ' required input.
        For Each validateGroupChild As validateGroup In panelCommon.validateGroupList
            If isPanelCheck(panelCommon, validateGroupChild) Then
                For Each ucControlCommonChild As ucControlCommon In validateGroupChild.controls
                    If Not CheckUcControlCommon(ucControlCommonChild) Then
                        Return False
                    End If
                Next
            End If
        Next
        Return True
    End Function
    Private Function isPanelCheck(ByRef panelCommon As ucPanelCommon, _
    ByRef validGroup As validateGroup) As Boolean
        Dim isValidateExists As Boolean = False

        For Each validGroupChild As validateGroup In panelCommon.validateGroupList
            If validGroupChild.isValidateTarget Then
                isValidateExists = True
            End If
        Next
        ' When a panel's AddPropXMLGroupNo is 0 or 1 and none of its groups is marked
        ' isValidateTarget, every group is checked; otherwise only the marked groups are. Example:
        ' group number 2 with no marked group checks nothing, so the panel passes.
        If panelCommon.AddPropXMLGroupNo = 0 Or _
        panelCommon.AddPropXMLGroupNo = 1 Then
            If Not isValidateExists Then
                Return True
            End If
        End If

        If validGroup.isValidateTarget Then
            Return True
        End If

        Return False
    End Function
    Private Function CheckUcControlCommon(ByRef ucControl As ucControlCommon) As Boolean


        ' A control counts as missing only when its must-input picture is visible and AddPropInput
        ' is False; controls without the picture always pass.
        If ucControl.AddPropMustPictureVisible And ucControl.AddPropInput = False Then
            Return False
        End If


        Return True
    End Function
    Private Sub setCountLabel()
        ' Example: Count "3" and CountTotal "10" show "(3/10)"; if either is empty, the label is
        ' cleared.
        If _count <> "" And _countTotal <> "" Then
            lblCount.Text = "(" & _count & "/" & _countTotal & ")"
        Else
            lblCount.Text = ""
        End If
    End Sub
    Private Sub setCaption()
        ' Example: "A" and "B" give "A:B". A title alone is prefixed with a full-width space, a
        ' bunrui alone is shown as is, and both empty clear the caption.
        If _bunrui <> "" And _title <> "" Then
            lblCaption.Text = _bunrui & ":" & _title
        ElseIf _bunrui = "" And _title <> "" Then
            lblCaption.Text = "　" & _title
        ElseIf _bunrui <> "" And _title = "" Then
            lblCaption.Text = _bunrui
        ElseIf _bunrui = "" And _title = "" Then
            lblCaption.Text = ""
        End If
    End Sub
    Private Sub EntryChangeRaise(ByVal sender As Object, ByVal e As entryEventArgs)
        ' The child's own arguments are ignored and the whole tree is re-evaluated, so listeners
        ' always receive the combined state.
        RaiseEvent EntryChangeChild(Me, New entryChildEventArgs(Me.entryCheck))
    End Sub
    Private Function entryCheck() As entryChildEventArgs.enmEntryChange
        ' AllChildNotMustInput takes precedence: when no child shows a must-input picture, the
        ' input checks are skipped entirely.
        If Not Me.isMustInputExists Then
            Return entryChildEventArgs.enmEntryChange.AllChildNotMustInput
        End If
        Return getAllEntry()
    End Function
    Private Sub MessageRaise(ByVal sender As Object, ByVal e As selectMessageEventArgs)

        RaiseMessage(e.Description, e.Tags)
    End Sub
End Class
Public Class entryChildEventArgs
    Inherits EventArgs
    ''' <summary>
    ''' Numbered from 1, so a default value of 0 matches none of these members.
    ''' </summary>
    Public Enum enmEntryChange
        AllEntry = 1
        NotEntryChildExists = 2
        AllChildNotMustInput = 3
    End Enum
    Private _isEntry As enmEntryChange
    Public Property isEntry() As enmEntryChange
        Get
            Return _isEntry
        End Get
        Set(ByVal value As enmEntryChange)
            _isEntry = value
        End Set
    End Property
    Public Sub New(ByVal isEntry As enmEntryChange)
        Me._isEntry = isEntry
    End Sub
End Class
