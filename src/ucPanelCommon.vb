' Manages the ucControlCommon controls nested anywhere inside a panel. The group number and tag
' properties push their values down to every nested ucControlCommon. setValidateGroup gathers
' those controls into a validateGroup whose change events bubble up as the panel's EntryChange,
' and copyValue copies values from another panel by matching control names. validateGroup, further
' down, works out after each change whether its required inputs differ from their initial and
' dependent values, or whether validation is forced.
Imports System.ComponentModel

Public Class ucPanelCommon
    Public Event EntryChange(ByVal sender As Object, ByVal e As entryEventArgs)

    Private _validateGroupList As IList(Of validateGroup) = New List(Of validateGroup)
    Private _xmlGroupNo As Integer
    Private _xmlGroupTag As String

    <Description("XMLのグループ番号です。このパネルの子供全てに適用されます。")> _
    <Browsable(True)> _
    Public Property AddPropXMLGroupNo() As Integer
        Get
            Return _xmlGroupNo
        End Get
        Set(ByVal value As Integer)
            _xmlGroupNo = value
            ' Walks the whole control tree as it stands when the setter runs, so controls added
            ' afterwards do not receive the number.
            setGroupNo(Me.Controls)
        End Set
    End Property

    <Description("XMLのグループタグ名です。このパネルの子供全てに適用されます。")> _
    <Browsable(True)> _
    Public Property AddPropXMLGroupTag() As String
        Get
            Return _xmlGroupTag
        End Get
        Set(ByVal value As String)
            _xmlGroupTag = value
            setXMLGroupTag(Me.Controls)
        End Set
    End Property

    Public ReadOnly Property validateGroupList() As IList(Of validateGroup)
        Get
            Return _validateGroupList
        End Get
    End Property


    Public Function getChildControl(ByVal controlName As String) As Control
        Return getControl(Me.Controls, controlName)
    End Function

    ''' <summary>
    ''' Each call builds a new group from the current control tree and appends it. Its EntryChange
    ''' is forwarded through OnEntryChange as this panel's EntryChange.
    ''' </summary>
    Public Overridable Sub setValidateGroup()
        Dim vg As validateGroup = getValidateGroup(Me.Controls)
        If vg IsNot Nothing Then
            AddHandler vg.EntryChange, AddressOf OnEntryChange
        End If
        _validateGroupList.Add(vg)
    End Sub

    Public Sub copyValue(ByRef originControl As ucPanelCommon)
        copyUcControlCommon(originControl.Controls)
    End Sub

    Protected Sub OnEntryChange(ByVal sender As Object, ByVal e As entryEventArgs)
        RaiseEvent EntryChange(sender, e)
    End Sub

    Protected Function getValidateGroup(ByRef targetControls As Control.ControlCollection) As validateGroup
        Dim vg As validateGroup = Nothing
        setValidateGroup(vg, targetControls)
        Return vg
    End Function

    ''' <summary>
    ''' validateGroup is passed ByRef so the group created at the first ucControlCommon found is
    ''' shared by the rest of the recursion. A ucControlCommon's own children are not searched.
    ''' Group number 1 marks the group as force-validated, and if no ucControlCommon exists,
    ''' validateGroup stays Nothing.
    ''' </summary>
    Private Sub setValidateGroup(ByRef validateGroup As validateGroup, ByRef targetControls As Control.ControlCollection)
        Dim tControl As Control
        For Each tControl In targetControls
            If TypeOf (tControl) Is ucControlCommon Then
                If validateGroup Is Nothing Then
                    validateGroup = New validateGroup
                    If Me.AddPropXMLGroupNo = 1 Then
                        validateGroup.isForceValidate = True
                    Else
                        validateGroup.isForceValidate = False
                    End If
                End If

                validateGroup.AddControl(DirectCast(tControl, ucControlCommon))
            Else
                setValidateGroup(validateGroup, tControl.Controls)
            End If

        Next


    End Sub

    Private Sub setXMLGroupTag(ByRef targetControls As Control.ControlCollection)
        Dim tControl As Control
        For Each tControl In targetControls
            If TypeOf (tControl) Is ucControlCommon Then
                DirectCast(tControl, ucControlCommon).AddPropXMLGroupTag = _xmlGroupTag
            End If
            setXMLGroupTag(tControl.Controls)
        Next
    End Sub

    Private Sub setGroupNo(ByRef targetControls As Control.ControlCollection)
        Dim tControl As Control
        For Each tControl In targetControls
            If TypeOf (tControl) Is ucControlCommon Then
                DirectCast(tControl, ucControlCommon).AddPropXMLGroupNo = _xmlGroupNo
            End If
            setGroupNo(tControl.Controls)
        Next
    End Sub

    ''' <summary>
    ''' Walks the source panel's tree and, for each ucControlCommon, searches all of this panel's
    ''' tree, so every same-named control here at any depth receives the value.
    ''' </summary>
    Private Sub copyUcControlCommon(ByRef targetControls As Control.ControlCollection)
        Dim tcontrol As Control
        For Each tcontrol In targetControls
            If TypeOf tcontrol Is ucControlCommon Then
                copyControlValue(Me.Controls, DirectCast(tcontrol, ucControlCommon))
            End If
            copyUcControlCommon(tcontrol.Controls)
        Next
    End Sub

    Private Sub copyControlValue(ByRef targetControls As Control.ControlCollection, ByRef pSourceControl As ucControlCommon)
        Dim tcontrol As Control
        For Each tcontrol In targetControls
            ' ucSelect controls are skipped even when their names match.
            If tcontrol.Name = pSourceControl.Name AndAlso Not TypeOf tcontrol Is ucSelect Then
                DirectCast(tcontrol, ucControlCommon).CopyValue(pSourceControl)
            End If
            copyControlValue(tcontrol.Controls, pSourceControl)
        Next
    End Sub

    ''' <summary>
    ''' Depth-first, checking each control before its children; returns the first name match, or
    ''' Nothing when the tree has none.
    ''' </summary>
    Private Function getControl(ByVal targetControls As Control.ControlCollection, ByVal controlName As String) As Control
        Dim tcontrol As Control
        For Each tcontrol In targetControls
            If tcontrol.Name = controlName Then
                getControl = tcontrol
                Exit Function
            Else
                Dim returnControl As Control = getControl(tcontrol.Controls, controlName)
                If returnControl IsNot Nothing Then
                    getControl = returnControl
                    Exit Function
                End If
            End If
        Next

        getControl = Nothing

    End Function

End Class

Public Class validateGroup
    Public Event EntryChange(ByVal sender As Object, ByVal e As entryEventArgs)
    ''' <summary>
    ''' Filled through AddControl, which also subscribes to each control's EntryChange.
    ''' </summary>
    Private _controls As IList(Of ucControlCommon) = New List(Of ucControlCommon)
    Private _isValidateTarget As Boolean
    Private _isForceValidate As Boolean
    Public Property isForceValidate() As Boolean
        Get
            Return _isForceValidate
        End Get
        Set(ByVal value As Boolean)
            _isForceValidate = value
        End Set
    End Property

    Public Property isValidateTarget() As Boolean
        Get
            Return _isValidateTarget
        End Get
        Set(ByVal value As Boolean)
            _isValidateTarget = value
        End Set
    End Property


    Public Property controls() As IList(Of ucControlCommon)
        Get
            Return _controls
        End Get
        Set(ByVal value As IList(Of ucControlCommon))
            ' Replacing the list subscribes to none of the new controls' events.
            _controls = value
        End Set
    End Property

    Public Sub AddControl(ByRef targetControl As ucControlCommon)
        AddHandler targetControl.EntryChange, AddressOf OnEntryChange
        _controls.Add(targetControl)
    End Sub

    Private Sub OnEntryChange(ByVal sender As Object, ByVal e As entryEventArgs)
        Dim tControl As ucControlCommon

        ' Recomputed from scratch whenever any member changes, before EntryChange is raised, so
        ' listeners read the updated state. E.g. for a required control with initialize value A
        ' and dependent value B, a value C makes the group a target, while A or B does not.
        _isValidateTarget = False
        For Each tControl In _controls
            '必須項目入力用コントロールの場合
            If tControl.AddPropInput Then
                If tControl.AddPropInitializeValue <> tControl.getValue AndAlso tControl.AddPropDependentValue <> tControl.getValue Then
                    _isValidateTarget = True
                End If
            End If
            ' Forcing is applied inside the loop, so it takes effect only when the group has at
            ' least one control; groups built by ucPanelCommon are created at their first control.
            If _isForceValidate Then
                _isValidateTarget = True
            End If
        Next
        RaiseEvent EntryChange(sender, e)
    End Sub
End Class
