' Edits a city name in a text box whose text is mirrored into the bound XML node on every change,
' with a button that toggles a frmCitySelect popup placed under it. While the popup is shown, the
' control follows the LocationChanged event of every enclosing form to move the popup. It also
' follows the popup's OnChangeValue to copy the chosen text back into the box, which in turn
' writes the node through TextChanged. getValue hands out only the part up to the index found by
' getPrefectureEndIndex.
Imports System.Collections.Generic
Public Class ucCity
    Inherits ucControlCommon
    Private Const CNST_TEXT_HEIGHT_DEFAULT As Integer = 20
    Private _txtHeight As Integer = CNST_TEXT_HEIGHT_DEFAULT
    Dim _codeList As IList(Of Code)
    ''' <summary>
    ''' One popup per control, created with it and reused on every show.
    ''' </summary>
    Private _frmCity As New frmCitySelect

    <System.ComponentModel.BrowsableAttribute(False)> _
    Public Property AddPropCodeList() As IList(Of Code)
        Set(ByVal value As IList(Of Code))
            _codeList = value
        End Set
        Get
            Return _codeList
        End Get
    End Property
    Public Overrides Property AddPropEnabeld() As Boolean
        Set(ByVal value As Boolean)
            MyBase.AddPropEnabeld = value
            txtText.Enabled = MyBase.AddPropEnabeld
            btnShow.Enabled = MyBase.AddPropEnabeld
        End Set
        Get
            Return MyBase.AddPropEnabeld
        End Get
    End Property

    Public Overrides Sub setXMLNode(ByRef xmlDoc As clsXmlDocment)
        MyBase.setXMLNode(xmlDoc)
        If Me.currentNode IsNot Nothing Then
            ' Assigning an unchanged empty string raises no TextChanged. The text is set to a
            ' dummy and back so that the handler runs and resets AddPropInput for the new node.
            If txtText.Text = "" AndAlso currentNode.InnerText = "" Then
                Me.txtText.Text = "a"
                Me.txtText.Text = ""
            End If
            ' When the text differs, TextChanged writes it back to the node and sets AddPropInput
            ' from whether it is empty.
            Me.txtText.Text = Me.currentNode.InnerText
        Else
            Me.txtText.Text = ""
            MyBase.AddPropInput = False
        End If
    End Sub


    Public Overrides Sub CopyValue(ByRef originControl As ucControlCommon)
        If Not TypeOf originControl Is ucCity Then Return
        ' Setting the text raises TextChanged, which stores the copied value in this control's
        ' node.
        Me.txtText.Text = CType(originControl, ucCity).txtText.Text
    End Sub

    Public Overrides Sub initializeValue()
        If MyBase.AddPropInitializeValue <> "" Then
            If currentNode Is Nothing Then Return
            txtText.Text = MyBase.AddPropInitializeValue
            ' TextChanged has already stored a changed text; this write also covers a text equal
            ' to the one shown.
            Me.currentNode.InnerText = txtText.Text
            MyBase.AddPropInput = True
        End If
    End Sub

    ''' <summary>
    ''' Returns the text up to and including the prefecture name's suffix (getPrefectureEndIndex),
    ''' e.g. "神奈川県横浜市" gives "神奈川県" and "京都府京都市" gives "京都府". With no suffix the
    ''' whole text is returned.
    ''' </summary>
    Public Overrides Function getValue() As String
        Dim index As Integer = -1
        index = getPrefectureEndIndex(Me.txtText.Text)

        If index = -1 Then
            Return Me.txtText.Text
        Else
            ' index points at the suffix character itself, hence the +1 to keep it.
            Return Me.txtText.Text.Substring(0, index + 1)
        End If
    End Function
    ''' <summary>
    ''' Shared by the text box and the button. The caret is put after the last character.
    ''' </summary>
    Private Sub txtText_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtText.Enter, btnShow.Enter
        RaiseMessage()
        If Me.recordClass IsNot Nothing Then Me.recordClass.setStartValue(Me)
        If Me.txtText.Text <> "" Then
            Me.txtText.SelectionStart = Me.txtText.Text.Length
        End If
    End Sub

    Private Sub txtText_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtText.Leave, btnShow.Leave
        ' Leaving either the text box or the button hides an open popup.
        If _frmCity.Visible Then _frmCity.Hide()
        If Me.recordClass IsNot Nothing Then Me.recordClass.setEndValue(Me)
    End Sub

    Private Sub txtText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtText.TextChanged
        ' The node is created on the first edit if none is bound. If creation fails, the text is
        ' not stored.
        If Me.currentNode Is Nothing Then Me.createXMLNode()
        If Me.currentNode Is Nothing Then Return
        Me.currentNode.InnerText = txtText.Text
        If Me.txtText.Text = "" Then
            MyBase.AddPropInput = False
        Else
            MyBase.AddPropInput = True
        End If

    End Sub

    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
        Dim objControl As Control = Me
        ' A visible popup is closed, and its handlers are removed from every enclosing form and
        ' from the popup.
        If _frmCity.Visible Then
            While objControl IsNot Nothing
                If TypeOf objControl Is Form Then
                    RemoveHandler objControl.LocationChanged, AddressOf formLocationChanged
                End If
                objControl = objControl.Parent
            End While
            RemoveHandler _frmCity.OnChangeValue, AddressOf cityFormChangeValueEvent
            _frmCity.Visible = False
        Else
            ' The walk keeps overwriting objTopForm, so the outermost form becomes the popup's
            ' owner.
            Dim objTopForm As Form = Nothing
            While objControl IsNot Nothing
                If TypeOf objControl Is Form Then
                    objTopForm = CType(objControl, Form)
                    ' The picker is repositioned whenever any enclosing form moves. Leaving the field
                    ' hides the picker without letting go, so the handler is taken off first.
                    RemoveHandler objControl.LocationChanged, AddressOf formLocationChanged
                    AddHandler objControl.LocationChanged, AddressOf formLocationChanged
                End If
                objControl = objControl.Parent
            End While
            ' Removing before adding keeps exactly one subscription however often the popup is
            ' opened.
            RemoveHandler _frmCity.OnChangeValue, AddressOf cityFormChangeValueEvent
            AddHandler _frmCity.OnChangeValue, AddressOf cityFormChangeValueEvent
            ' The popup is placed and given the code list and current text before it is shown.
            setLocation()
            _frmCity.setCodeList(_codeList)
            _frmCity.textValue = Me.txtText.Text
            _frmCity.Show(objTopForm)
        End If
    End Sub
    ''' <summary>
    ''' Adds up Location along the parent chain to get screen coordinates; for a form it also adds
    ''' the border sizes and caption height to reach its client area. Example: the control at
    ''' (10,20) in a form at (100,50) with 3D border 2, border 1 and caption 23 gives (113,96).
    ''' </summary>
    Private Sub setLocation()
        Dim objControl As Control = Me
        Dim screenX As Integer
        Dim screenY As Integer
        While objControl IsNot Nothing
            If TypeOf objControl Is Form Then
                screenX = screenX + objControl.Location.X
                screenY = screenY + objControl.Location.Y
                screenX = screenX + (SystemInformation.Border3DSize.Width + SystemInformation.BorderSize.Width)
                screenY = screenY + (SystemInformation.Border3DSize.Height + SystemInformation.BorderSize.Height)
                screenY = screenY + SystemInformation.CaptionHeight
            Else
                screenX = screenX + objControl.Location.X
                screenY = screenY + objControl.Location.Y
            End If
            objControl = objControl.Parent
        End While
        ' The popup is made as wide as Panel1, with its right edge at the button's right edge and
        ' its top at the button's bottom.
        _frmCity.Size = New System.Drawing.Size(Me.Panel1.Width, _frmCity.Height)
        _frmCity.Location = New Point(screenX + Me.Panel1.Location.X + Me.btnShow.Location.X + Me.btnShow.Width - _frmCity.Width, screenY + Me.btnShow.Location.Y + Me.btnShow.Height)
    End Sub
    Private Sub formLocationChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        setLocation()
    End Sub
    ''' <summary>
    ''' Copying into the text box raises TextChanged, which writes the chosen value to the node.
    ''' </summary>
    Private Sub cityFormChangeValueEvent()
        Me.txtText.Text = _frmCity.textValue
    End Sub
End Class
