' Checks every enabled panel of a clsFormPanels for required fields that are still empty. If none
' are empty, it runs schema validation on the linked XML document through clsXMLValidater and
' takes over that result. CheckInput walks each panel's control tree. A ucPanelCommon goes to
' CheckPanelCommonInput, which uses isPanelCheck to pick which validation groups to check. Plain
' ucControlCommon controls go straight to CheckUcControlCommon. Both formPanels and xmlDoc must be
' set before Validate is called.
Imports System.Windows.Forms

Public Class clsPanelsValidater
    Inherits clsValidateBase
    Private _panels As clsFormPanels
    Private _xmlDoc As clsXmlDocment

    Public Sub New()
        ' A False value makes the base dialog show the detailed-failure label lblSyosaiNG.
        MyBase.isDefault = False
    End Sub

    Public Property formPanels() As clsFormPanels
        Get
            Return _panels
        End Get
        Set(ByVal value As clsFormPanels)
            _panels = value
        End Set
    End Property

    Public Property xmlDoc() As clsXmlDocment
        Get
            Return _xmlDoc
        End Get
        Set(ByVal value As clsXmlDocment)
            _xmlDoc = value
        End Set
    End Property

    Public Overrides Function ValidateWithForm(ByRef parentForm As System.Windows.Forms.Form, ByVal Buttons As ValidateBaseButtons) As System.Windows.Forms.DialogResult
        Dim retDialogResult As DialogResult = MyBase.ValidateWithForm(parentForm, Buttons)
        If MyBase.ResultString = "" Then
            MessageBox.Show("メタデータは正しく入力されています。", "検査", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Return retDialogResult
    End Function

    Public Overrides Sub Validate()
        If _panels Is Nothing Then Exit Sub
        MyBase.ResultString = ""
        ' XMLを作成して、内容確認
        For Each userControlCommon As ucCommon In _panels.Panels.Values
            ' Disabled panels add no messages at all.
            If userControlCommon.ControlEnabled Then
                CheckInput(userControlCommon.Controls, userControlCommon.myName)
            End If
        Next
        ' Stopping here keeps the missing-input messages from being replaced by schema messages,
        ' and it skips the schema run while required data is still missing.
        If MyBase.ResultString <> "" Then Exit Sub
        '必須が未入力ならば、Validate()内で必須がセットされているのでValidateCheckは不要
        Dim xmlVal As New clsXMLValidater()
        xmlVal.xmlDoc = _xmlDoc
        xmlVal.Validate()
        ' This replaces ResultString rather than appending to it, which is safe only because it
        ' was empty at this point.
        MyBase.ResultString = xmlVal.ResultString
    End Sub

    Private Sub CheckInput(ByRef targetControls As Control.ControlCollection, ByVal parentName As String)
        For Each childControl As Control In targetControls
            ' A ucPanelCommon is tested first, and its children are not walked here. Only the
            ' controls listed in its validation groups get checked. The children of a
            ' ucControlCommon are not walked either.
            If TypeOf childControl Is ucPanelCommon Then
                CheckPanelCommonInput(childControl, parentName)
            ElseIf TypeOf childControl Is ucControlCommon Then
                CheckUcControlCommon(childControl, parentName)
            Else
                '子コントロールを再起処理
                CheckInput(childControl.Controls, parentName)
            End If
        Next
    End Sub

    Private Sub CheckPanelCommonInput(ByRef panelCommon As ucPanelCommon, ByVal parentName As String)
        For Each validGroup In panelCommon.validateGroupList
            If isPanelCheck(panelCommon, validGroup) Then
                For Each checkUcControl As ucControlCommon In validGroup.controls
                    ' A group number of 0 labels messages with the panel name alone. Any other
                    ' number is appended, so panel "A" with group 2 gives "A(2)".
                    If panelCommon.AddPropXMLGroupNo = 0 Then
                        '必須チェックの場合、PanelのXMLName,XMLValueが設定されていない時の処理
                        CheckUcControlCommon(checkUcControl, parentName)
                    Else
                        '必須チェックの場合、PanelのXMLName,XMLValueが設定されている時の処理
                        CheckUcControlCommon(checkUcControl, parentName & "(" & panelCommon.AddPropXMLGroupNo & ")")
                    End If
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns True when this group is marked as a validation target. There is one exception for
    ''' panels with group number 0 or 1: if none of their groups is marked, every group is checked.
    ''' With group number 2 and no marked group, nothing is checked.
    ''' </summary>
    Private Function isPanelCheck(ByRef panelCommon As ucPanelCommon, ByRef validGroup As validateGroup) As Boolean
        Dim isOK As Boolean = False
        For Each tempGroup As validateGroup In panelCommon.validateGroupList
            If tempGroup.isValidateTarget Then
                isOK = True
            End If
        Next
        If (panelCommon.AddPropXMLGroupNo = 0) Or (panelCommon.AddPropXMLGroupNo = 1) Then
            If Not isOK Then Return True
        End If

        If validGroup.isValidateTarget Then
            Return True
        End If
        Return False
    End Function

    Private Sub CheckUcControlCommon(ByRef ucControl As ucControlCommon, ByVal parentName As String)
        With ucControl
            ' Unlike the default validator, this check does not look at the control's Visible
            ' property.
            If .AddPropMustPictureVisible AndAlso Not .AddPropInput Then
                Me.ResultString = Me.ResultString & "[" & parentName & "] [" & .AddPropLabelCaption & "]" & System.Environment.NewLine
            End If
        End With
    End Sub
End Class
