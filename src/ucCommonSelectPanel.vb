''' <summary>
''' Keeps a dictionary of ucCommon pages keyed by each page's titleValue, registered through
''' AddUcCommon. When RaiseAddingPanels is called, it hands that same dictionary to listeners
''' through the AddingPanels event. CheckChildControlEnabeld rebuilds inputedPanelList with the
''' registered pages that contain a control whose node text is non-empty and differs from its
''' initial and dependent values. When its parent changes, it raises an empty message and hides the
''' second caption label through members defined by ucCommon. AddingPanel pairs a page with its
''' name, parent name and an adding flag, and AddingPanelArgs carries the dictionary.
''' </summary>
Public Class ucCommonSelectPanel
    Public Event AddingPanels As AddingPanelsEventHandler
    Public Delegate Sub AddingPanelsEventHandler(ByVal sender As Object, ByVal e As AddingPanelArgs)
    Public Sub New()
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub
    ''' <summary>
    ''' Keyed by titleValue, while AddingPanel.Name holds myName, so the key and Name differ
    ''' whenever a bunrui is set.
    ''' </summary>
    Private _AddingPanels As Generic.IDictionary(Of String, AddingPanel) = New Generic.Dictionary(Of String, AddingPanel)
#Region "プロパティ定義"
    Private _inputPageList As Generic.IList(Of AddingPanel) = New Generic.List(Of AddingPanel)
    ''' <summary>
    ''' 指定されたオプションの選択した内容を設定するリストを取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property inputedPanelList() As Generic.IList(Of AddingPanel)
        Get
            Return _inputPageList
        End Get
        Set(ByVal value As Generic.IList(Of AddingPanel))
            ' Assigning a list here makes CheckChildControlEnabeld clear and refill that same list
            ' object.
            _inputPageList = value
        End Set
    End Property
    Public Property AddingPanelList() As Generic.IDictionary(Of String, AddingPanel)
        Get
            Return _AddingPanels
        End Get
        Set(ByVal value As Generic.IDictionary(Of String, AddingPanel))
            _AddingPanels = value
        End Set
    End Property
#End Region
    
    
    Public Sub AddUcCommon(ByRef pCommon As MetadataEditor.ucCommon)
        ' The page's myName becomes the entry name and its BunruiValue the parent name, so both
        ' should be set before registering.
        Call AddAddingPanel(New AddingPanel(pCommon, pCommon.myName, pCommon.BunruiValue))
    End Sub
    Public Sub RaiseAddingPanels()
        Dim e As New AddingPanelArgs
        ' Listeners receive the live dictionary rather than a copy, so any changes they make alter
        ' this panel's registrations.
        e.AddingPanels = _AddingPanels
        RaiseEvent AddingPanels(Me, e)
    End Sub
    ''' <summary>
    ''' 該当オプションを選択した場合に、
    ''' チェック・非チェックによって表示するコントロールを決める。
    ''' </summary>
    ''' <remarks></remarks>
    Public Overridable Sub CheckChildControlEnabeld()
        ' Cleared first, so pages whose controls were emptied since the last call drop out.
        Call _inputPageList.Clear()
        
        For Each page As AddingPanel In _AddingPanels.Values
            If isControlInput(page.page.Controls) Then
                _inputPageList.Add(page)
            End If
        Next
    End Sub
    Private Sub AddAddingPanel(ByVal AddingPanel As AddingPanel)
        ' Dictionary.Add throws when the title is already registered or is Nothing.
        _AddingPanels.Add(AddingPanel.page.titleValue, AddingPanel)
    End Sub
    Private Function isControlInput(ByRef targetControls As Control.ControlCollection) As Boolean
        'コントロールが入力されているならTrue
        For Each control As Control In targetControls

            If TypeOf control Is ucControlCommon Then
                Dim ctl As ucControlCommon
                ctl = DirectCast(control, ucControlCommon)
                ' Example: initial value "0", node text "5" and an empty dependent value count as
                ' input. If the dependent value equals getValue, the control is passed over and
                ' the search continues.
                If ctl.currentNode IsNot Nothing Then
                    If ctl.currentNode.InnerText <> "" Then
                        If ctl.AddPropInitializeValue <> ctl.currentNode.InnerText Then
                            If ctl.AddPropDependentValue = "" Or _
                            (ctl.AddPropDependentValue <> "" And ctl.AddPropDependentValue <> ctl.getValue) Then
                                Return True
                            End If
                        End If
                    End If
                End If
            End If
            ' Descends into every control, including a ucControlCommon's own children, and stops
            ' at the first hit.
            If isControlInput(control.Controls) Then
                Return True


            End If
        Next
        Return False
    End Function

  
    Private Sub ucCommonSelectPanel_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ParentChanged
        ' Runs whenever the parent is set or cleared, each time sending an empty message to
        ' Message listeners.
        RaiseMessage("", "")
        Me.VisibleLabelCpation2 = False
    End Sub
End Class
Public Class AddingPanel
    Private _isAdding As Boolean
    Private _name As String
    Private _page As ucCommon
    Private _parentPage As String
    ''' <summary>
    ''' Leaves isAdding False; the four-argument overload sets it.
    ''' </summary>
    Public Sub New(ByVal page As ucCommon, ByVal pageName As String, ByVal parentPageName As String)
        _page = page
        _name = pageName
        _parentPage = parentPageName
    End Sub
    Public Sub New(ByVal page As ucCommon, ByVal pageName As String, ByVal parentPageName As String, ByVal isAdding As Boolean)
        _page = page
        _name = pageName
        _parentPage = parentPageName
        _isAdding = isAdding
    End Sub
    Public Property parentPage() As String
        Get
            Return _parentPage
        End Get
        Set(ByVal value As String)
            _parentPage = value
        End Set
    End Property
    Public Property Name() As String
        Get
            Return _name
        End Get
        Set(ByVal value As String)
            _name = value
        End Set
    End Property
    Public Property isAdding() As Boolean
        Get
            Return _isAdding
        End Get
        Set(ByVal value As Boolean)
            _isAdding = value
        End Set
    End Property
    Public Property page() As ucCommon
        Get
            Return _page
        End Get
        Set(ByVal value As ucCommon)
            _page = value
        End Set
    End Property
End Class
Public Class AddingPanelArgs
    Inherits EventArgs
    Private _AddingPanels As Generic.IDictionary(Of String, AddingPanel)
    Public Property AddingPanels() As Generic.IDictionary(Of String, AddingPanel)
        Get
            Return _AddingPanels
        End Get
        Set(ByVal value As Generic.IDictionary(Of String, AddingPanel))
            _AddingPanels = value
        End Set
    End Property
End Class
