''' <summary>
''' Sets its own AddPropInput from the input state of other controls chosen by control number.
''' setControlList searches the whole top-level form for those controls. When this control sits in a
''' ucPanelCommon, it keeps only the ones that share that panel, and it subscribes to their
''' EntryChange events. Each change re-evaluates every watched control: AddPropIsXOR, when True,
''' takes precedence and requires all or none to have input; otherwise AddPropIsAnd chooses between
''' requiring all and any. AddPropSelectControls must be set before setControlList, because the
''' search matches against the names it parsed.
''' </summary>
Public Class ucSelect
#Region "MemberVariable"
    Private _selectControls As String
    Private _isAnd As Boolean
    Private _isNotXOR As Boolean
    ''' <summary>
    ''' Controls found by getControlList; EntryChangeEvent evaluates over this list.
    ''' </summary>
    Private _ucCommons As IList(Of ucControlCommon) = New List(Of ucControlCommon)
    Private _selectControlNames As IList(Of String) = New List(Of String)
    Private _panel As ucPanelCommon

#End Region

#Region "invisible Properties"

    <System.ComponentModel.Browsable(True)> _
    <System.ComponentModel.Description("選択に使うコントロールＮＯをカンマ区切りで。")> _
    Public Property AddPropSelectControls() As String
        Get
            Return _selectControls
        End Get
        Set(ByVal value As String)

            _selectControls = value

            ' An empty value leaves the previous names in place. Names are upper-cased but not
            ' trimmed: "a1, b2" yields "A1" and " B2".
            If _selectControls <> "" Then

                _selectControlNames.Clear()

                For Each controlNo As String In _selectControls.Split(",")
                    _selectControlNames.Add(controlNo.ToUpper)
                Next
            End If


        End Set
    End Property

    <System.ComponentModel.Browsable(True)> _
    <System.ComponentModel.Description("And判定かOr判定か。TrueでAnd判定。FalseでOr判定。")> _
    Public Property AddPropIsAnd() As Boolean
        Get
            Return _isAnd
        End Get
        Set(ByVal value As Boolean)
            _isAnd = value
        End Set
    End Property
    <System.ComponentModel.Description("NotXORかどうか。TrueでNotXOR,Falseで通常。後付のプロパティなので、IsAndより優先。このプロパティがFalseの場合にIsAndを使う。")> _
     <ComponentModel.Browsable(True)> _
     <ComponentModel.DefaultValue(False)> _
    Public Property AddPropIsXOR() As Boolean
        Get
            Return _isNotXOR
        End Get
        Set(ByVal value As Boolean)
            _isNotXOR = value
        End Set
    End Property

#End Region


#Region "dependence Properties"
    ''' <summary>
    ''' Call after the control is placed on its form. _panel is the nearest ucPanelCommon above this
    ''' control, found by getUcPanel as for the others, or Nothing. The loop climbs to the
    ''' top-level control, so the search covers the whole form.
    ''' </summary>
    Public Sub setControlList()

        _panel = getUcPanel(Me)
        Dim countParent As System.Windows.Forms.Control = Me
        Do Until countParent.Parent Is Nothing
            countParent = countParent.Parent
        Loop

        getControlList(countParent.Controls)
    End Sub

    Public Overrides Sub CopyValue(ByRef originControl As ucControlCommon)


    End Sub

    Public Overrides Sub initializeValue()


    End Sub

    Private Sub getControlList(ByRef targetControls As Control.ControlCollection)
        Dim c As Control
        Dim ucc As ucControlCommon
        For Each c In targetControls
            If TypeOf c Is ucControlCommon Then

                ' The match is exact against AddPropControlNo, which is not upper-cased here, so a
                ' control number containing lower case never matches.
                If _selectControlNames.Contains(CType(c, ucControlCommon).AddPropControlNo) Then

                    ' With no enclosing panel, any matching control on the form qualifies.
                    ' Otherwise only controls whose nearest ucPanelCommon is this same panel
                    ' qualify, so a control inside a nested inner panel is excluded.
                    If _panel Is Nothing Or (Not _panel Is Nothing AndAlso _panel Is getUcPanel(c)) Then
                        ucc = CType(c, ucControlCommon)
                        _ucCommons.Add(ucc)
                        AddHandler ucc.EntryChange, AddressOf EntryChangeEvent
                    End If

                End If
            End If

            ' Recurses into the children of every control, matched or not, so controls inside
            ' containers are found.
            getControlList(c.Controls)

        Next
    End Sub
    Private Function getUcPanel(ByRef targetControl As System.Windows.Forms.Control) As ucPanelCommon

        ' The walk starts at the parent, so the control itself is never returned, only its nearest
        ' ucPanelCommon ancestor.
        If Not TypeOf targetControl Is ucControlCommon Then Return Nothing
        Dim testControl As System.Windows.Forms.Control = targetControl

        Do Until testControl.Parent Is Nothing
            If TypeOf testControl.Parent Is ucPanelCommon Then
                Return CType(testControl.Parent, ucPanelCommon)
            Else
                testControl = testControl.Parent

            End If
        Loop

        Return Nothing
    End Function

    Private Sub EntryChangeEvent(ByVal sender As Object, ByVal e As entryEventArgs)
        '値が変わったとき

        If _isNotXOR Then
            'trueが１つになっていいのは、全部true全部false
            Dim cntTrue As Integer
            ' With three watched controls of which two have input, this mode gives False, And mode
            ' gives False, and Or mode gives True.
            For Each selectCommon As ucControlCommon In _ucCommons
                If selectCommon.AddPropInput Then cntTrue += 1
            Next
            If cntTrue = 0 Or cntTrue = _ucCommons.Count Then
                AddPropInput = True
            Else
                AddPropInput = False
            End If
        Else
            If _isAnd Then
                '１つでもfalseならfalse
                For Each selectCommon As ucControlCommon In _ucCommons
                    If Not selectCommon.AddPropInput Then
                        AddPropInput = False
                        Return
                    End If
                Next
                AddPropInput = True
            Else
                '１つでもtrueならtrue
                For Each selectCommon As ucControlCommon In _ucCommons
                    If selectCommon.AddPropInput Then
                        AddPropInput = True
                        Return
                    End If
                Next
                AddPropInput = False
            End If
        End If
    End Sub
#End Region

End Class
